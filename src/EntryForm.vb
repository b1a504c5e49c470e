' Shows rows of the Prod_Liquid table from the Jet database file Cosmos_EC.mdb, which sits in the
' application folder, one record at a time through the shared recordset2. LoadRecordsByTypeB runs
' on form Load. It and the other load methods close recordset2 if it is open. Only when
' Hor.esta_dbf is True do they replace dbConnection with a new client-cursor connection, open one
' query, move to the first row, update the labels on Hor and call LoadRecord. The two combo-box
' handlers reopen recordset2 filtered by a period and the employee number in Label3. They run on
' the connection recordset2 already holds, so a load has to have opened it first.
Partial Friend NotInheritable Class EntryForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents headerPanel As System.Windows.Forms.Panel
    Public WithEvents nextRecordButton As System.Windows.Forms.Button
    Public WithEvents previousRecordButton As System.Windows.Forms.Button
    Public WithEvents closeButton As System.Windows.Forms.Button
    Public WithEvents firstRecordButton As System.Windows.Forms.Button
    Public WithEvents lastRecordButton As System.Windows.Forms.Button
    Public WithEvents deleteButton As System.Windows.Forms.Button
    Public WithEvents loadTypeCButton As System.Windows.Forms.Button
    Public WithEvents loadDefaultButton As System.Windows.Forms.Button
    Public WithEvents loadTypeBButton As System.Windows.Forms.Button
    Public WithEvents loadTypeDButton As System.Windows.Forms.Button
    Public WithEvents loadTypeJButton As System.Windows.Forms.Button
    Public WithEvents loadTypeIButton As System.Windows.Forms.Button
    Public WithEvents loadTypeEButton As System.Windows.Forms.Button
    Public WithEvents loadTypeHButton As System.Windows.Forms.Button
    Public WithEvents loadTypeKButton As System.Windows.Forms.Button
    Friend WithEvents titleLabel As System.Windows.Forms.Label
    Public WithEvents messageLabel As System.Windows.Forms.Label
    Public WithEvents loadTypeFButton As System.Windows.Forms.Button
    Public WithEvents loadTypeGButton As System.Windows.Forms.Button
    Public WithEvents searchTextBox As System.Windows.Forms.TextBox
    Public WithEvents searchLabel As System.Windows.Forms.Label
    Public WithEvents keyTextBox As System.Windows.Forms.TextBox
    Public WithEvents keyLabel As System.Windows.Forms.Label
    Public WithEvents countLabel As System.Windows.Forms.Label
    Public WithEvents countTextBox As System.Windows.Forms.TextBox
    Public WithEvents nameTextBox As System.Windows.Forms.TextBox
    Public WithEvents valueTextBox As System.Windows.Forms.TextBox
    Public WithEvents valueLabel As System.Windows.Forms.Label
    Public WithEvents detailLabel As System.Windows.Forms.Label
    Friend WithEvents detailCaptionLabel As System.Windows.Forms.Label
    Public WithEvents footerLabel As System.Windows.Forms.Label
    Public WithEvents notesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents footerPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Replaced by a new connection on every load that runs; the previous one is closed first so no
    ''' open connection is left behind.
    ''' </summary>
    Public WithEvents dbConnection As ADODB.Connection
    ''' <summary>
    ''' Created with New so the State checks in every handler work before any load has run; all
    ''' loads and lookups share this one object.
    ''' </summary>
    Public WithEvents recordset2 As New ADODB.Recordset
    Public WithEvents secondRecordset As ADODB.Recordset

    Private Sub MoveToFirstRecord(ByVal sender As Object, ByVal e As System.EventArgs) Handles periodComboBox.SelectedIndexChanged
        ' Closing first is required because ADO will not reopen a recordset that is still open.
        ' A load that failed or did not run leaves it closed, and closing it again is an error.
        If recordset2.State <> ADODB.ObjectStateEnum.adStateClosed Then recordset2.Close()

        ' The message box appears before the query runs, so it shows even when the open below
        ' fails.
        MsgBox("Se ha Posicionado el puntero de Liquidaciones en " + periodComboBox.Text, MsgBoxStyle.Information)

        ClearFields()

        ' periodComboBox supplies the period and Label3 the employee number, in the same order as
        ' the two markers.
        OpenLiquidaciones("Select * from Prod_Liquid Where LSPeriodo=" + "?" + " and LSNumEmp= " + "?" + " Order By LFechaInsert ", periodComboBox.Text, Label3.Text)

        ' Whatever row NavigateNext leaves current, the MoveFirst below returns to the first row
        ' when the set has rows.
        NavigateNext()

        ' Right after an open, BOF is true only for an empty set. In that case MoveFirst would
        ' raise an error, so it is skipped.
        If Not recordset2.BOF Then
            recordset2.MoveFirst()
            ' AbsolutePosition and RecordCount give real numbers because the connection uses a
            ' client cursor. With 12 rows the label reads the first resource text, 1, the second
            ' resource text, 12.
            AppContext.Forms.GetMainForm().GetPositionLabel().Text = ResourceStrings.GetString(136282947) & GetRecordset().AbsolutePosition & ResourceStrings.GetString(136282994) & GetRecordset().RecordCount
        Else
            If recordset2.BOF And recordset2.EOF Then
            End If
        End If

        ' Runs for an empty set too, so LoadRecord has to cope with BOF and EOF both being true.
        LoadRecord()

    End Sub
    ''' <summary>
    ''' Follows the same sequence as MoveToFirstRecord, but takes the period from Slot29 and the
    ''' query start from a resource string. It also writes the position and item labels on Hor.
    ''' </summary>
    Private Sub LookupRecordByKey(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slot29.SelectedIndexChanged
        ' Shows the chosen value before the reload, so the status stays visible even if the query
        ' fails.
        My.Forms.Hor.StatusLabel.Text = "Tomo Label3 [  " + Slot29.Text


        ' Closes only an open recordset, because closing a closed one raises an error.
        If recordset2.State <> ADODB.ObjectStateEnum.adStateClosed Then recordset2.Close()

        MsgBox("Se ha Posicionado el puntero de Liquidaciones en " + Slot29.Text, MsgBoxStyle.Information)

        ClearFields()

        ' The resource text supplies everything before the first marker. Slot29 fills that marker
        ' and Label3 fills the second, in that order.
        OpenLiquidaciones(ResourceStrings.GetString(136282920) + "?" + " and LSNumEmp= " + "?" + " Order By LFechaInsert ", Slot29.Text, Label3.Text)

        NavigateNext()

        If Not recordset2.BOF Then
            ' El primer registro es lo primero que quiero visualizar en el
            ' Sub se Carga la bsq ya posicionada en el Primer Criterio
            recordset2.MoveFirst()
            ' After MoveFirst the position is 1, so with 12 rows this reads "Registro Nº 1 de un
            ' total de 12".
            My.Forms.Hor.PositionLabel.Text = "Registro Nº " + CStr(recordset2.AbsolutePosition) + " de un total de " + CStr(recordset2.RecordCount)
            AppContext.Forms.GetMainForm().GetPositionLabel().Text = ResourceStrings.GetString(136282947) & GetRecordset().AbsolutePosition & ResourceStrings.GetString(136282994) & GetRecordset().RecordCount
        Else
            If recordset2.BOF And recordset2.EOF Then
                ' Reached only for an empty set; the position label keeps its previous text here.
                My.Forms.Hor.ItemsLabel.Text = "No Items Recordset"
            End If
        End If

        LoadRecord()

    End Sub
    ''' <summary>
    ''' Runs a query whose two ? markers are filled positionally by the parameters appended in
    ''' order, so the values are never spliced into the SQL text.
    ''' </summary>
    Private Sub OpenLiquidaciones(ByVal sql As String, ByVal periodo As String, ByVal numEmp As String)
        Dim cmd As New ADODB.Command
        ' Uses whatever connection recordset2 already holds, so this works only after a load has
        ' opened recordset2 on a connection.
        cmd.ActiveConnection = recordset2.ActiveConnection
        cmd.CommandText = sql
        cmd.CommandType = ADODB.CommandTypeEnum.adCmdText
        ' ADO rejects a variable-length parameter of size zero, so an empty period still gets size
        ' 1. A value of 6 characters gets size 6.
        cmd.Parameters.Append(cmd.CreateParameter("LSPeriodo", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(periodo)), periodo))
        cmd.Parameters.Append(cmd.CreateParameter("LSNumEmp", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(numEmp)), numEmp))
        recordset2.Open(cmd)
    End Sub
    ''' <summary>
    ''' Loads the rows whose LFechaInsert matches today's date, ordered by LCodLiq, with the same
    ''' close, reconnect, open and position steps as the other loads.
    ''' </summary>
    Private Sub LoadDefaultRecords()
        My.Forms.Hor.ItemsLabel.Text = String.Empty
        ' Resets both combo texts, so a reload does not show a filter that no longer applies.
        Slot29.Text = " Nombre "
        periodComboBox.Text = " A.Nombre "
        Try
            My.Forms.Hor.StatusLabel.Text = "Start Conexion MDB" + " accionar "
            ' Close is only called on an open recordset, because closing a closed one raises an
            ' error.
            If recordset2.State = ADODB.ObjectStateEnum.adStateClosed Then
            Else
                recordset2.Close() : ClearFields()
            End If

            ' When the flag is not True, nothing is opened: recordset2 stays closed and LoadRecord
            ' is not called.
            If My.Forms.Hor.esta_dbf = True Then
                If dbConnection IsNot Nothing AndAlso dbConnection.State <> ADODB.ObjectStateEnum.adStateClosed Then dbConnection.Close()
                ' The cursor location is set before Open so recordsets on this connection use a
                ' client cursor, which gives real RecordCount and AbsolutePosition values.
                dbConnection = New ADODB.Connection : dbConnection.CursorLocation = ADODB.CursorLocationEnum.adUseClient
                ' The file path is built from the executable's folder, so the database has to sit
                ' beside the program.
                dbConnection.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + My.Application.Info.DirectoryPath + "\Cosmos_EC.mdb;")
                recordset2.Open("Select * from Prod_Liquid Where LFechaInsert = Cast(GetDate() As Date) Order By LCodLiq ", dbConnection)
                If recordset2.EOF And recordset2.BOF Then
                    My.Forms.Hor.ItemsLabel.Text = "No Hay Items"
                End If
                If Not recordset2.BOF Then
                    ' El primer registro es lo primero que quiero visualizar en el
                    ' Sub se Carga la bsq ya posicionada en el Primer Criterio
                    My.Forms.Hor.PositionLabel.Text = "Registro Nº " + CStr(recordset2.AbsolutePosition) + " de un total de " + CStr(recordset2.RecordCount)
                    recordset2.MoveFirst()
                Else
                    If recordset2.BOF And recordset2.EOF Then
                        My.Forms.Hor.PositionLabel.Text = String.Empty : My.Forms.Hor.ItemsLabel.Text = "No Items Recordset"
                    End If
                End If
                ' Called whether or not rows were found.
                LoadRecord()
            End If


        Catch ex As Exception
            ' Any error from connecting, opening or reading lands here. Labels already written
            ' before the failure keep their new text.
            messageLabel.Text = "No Hay Data para Hoy"
        Finally
        End Try
    End Sub


    ''' <summary>
    ''' Runs when the form loads, so this query fills the form at start-up; the query text comes
    ''' from a resource string.
    ''' </summary>
    Private Sub LoadRecordsByTypeB() Handles MyBase.Load
        My.Forms.Hor.ItemsLabel.Text = String.Empty
        Slot29.Text = " Nombre "
        periodComboBox.Text = " A.Nombre "
        Try
            My.Forms.Hor.StatusLabel.Text = "Start Conexion MDB" + " accionar_Click "
            If recordset2.State = ADODB.ObjectStateEnum.adStateClosed Then
            Else
                recordset2.Close() : ClearFields()
            End If

            If My.Forms.Hor.esta_dbf = True Then
                If dbConnection IsNot Nothing AndAlso dbConnection.State <> ADODB.ObjectStateEnum.adStateClosed Then dbConnection.Close()
                dbConnection = New ADODB.Connection : dbConnection.CursorLocation = ADODB.CursorLocationEnum.adUseClient
                dbConnection.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + My.Application.Info.DirectoryPath + "\Cosmos_EC.mdb;")
                ' The query text is a resource string, opened on the new connection with its
                ' client cursor.
                recordset2.Open(ResourceStrings.GetString(136285602), dbConnection)
                If recordset2.EOF And recordset2.BOF Then
                    My.Forms.Hor.ItemsLabel.Text = "No Hay Items"
                End If
                If Not recordset2.BOF Then
                    ' El primer registro es lo primero que quiero visualizar en el
                    ' Sub se Carga la bsq ya posicionada en el Primer Criterio
                    My.Forms.Hor.PositionLabel.Text = "Registro Nº " + CStr(recordset2.AbsolutePosition) + " de un total de " + CStr(recordset2.RecordCount)
                    recordset2.MoveFirst()
                Else
                    If recordset2.BOF And recordset2.EOF Then
                        My.Forms.Hor.PositionLabel.Text = String.Empty : My.Forms.Hor.ItemsLabel.Text = "No Hay Items"
                    End If
                End If
                LoadRecord()
            End If


        Catch ex As Exception
            messageLabel.Text = "No Hay Data para Hoy"
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same sequence as LoadRecordsByTypeB; the status text and the query both come
    ''' from resource strings.
    ''' </summary>
    Private Sub LoadRecordsByTypeC()
        My.Forms.Hor.ItemsLabel.Text = String.Empty
        Slot29.Text = " Nombre "
        periodComboBox.Text = " A.Nombre "
        Try
            My.Forms.Hor.StatusLabel.Text = ResourceStrings.GetString(136285666)
            If recordset2.State = ADODB.ObjectStateEnum.adStateClosed Then
            Else
                recordset2.Close() : ClearFields()
            End If

            If My.Forms.Hor.esta_dbf = True Then
                If dbConnection IsNot Nothing AndAlso dbConnection.State <> ADODB.ObjectStateEnum.adStateClosed Then dbConnection.Close()
                dbConnection = New ADODB.Connection : dbConnection.CursorLocation = ADODB.CursorLocationEnum.adUseClient
                dbConnection.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + My.Application.Info.DirectoryPath + "\Cosmos_EC.mdb;")
                ' Opened on the connection just created, so the client cursor applies.
                recordset2.Open(ResourceStrings.GetString(136285444), dbConnection)
                If recordset2.EOF And recordset2.BOF Then
                    My.Forms.Hor.ItemsLabel.Text = "No Hay Items"
                End If
                If Not recordset2.BOF Then
                    ' El primer registro es lo primero que quiero visualizar en el
                    ' Sub se Carga la bsq ya posicionada en el Primer Criterio
                    My.Forms.Hor.PositionLabel.Text = "Registro Nº " + CStr(recordset2.AbsolutePosition) + " de un total de " + CStr(recordset2.RecordCount)
                    recordset2.MoveFirst()
                Else
                    If recordset2.BOF And recordset2.EOF Then
                        My.Forms.Hor.PositionLabel.Text = String.Empty : My.Forms.Hor.ItemsLabel.Text = "No Items Recordset"
                    End If
                End If
                LoadRecord()
            End If


        Catch ex As Exception
            messageLabel.Text = "No Hay Data para Hoy"
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Loads the records of one category, by the same sequence as LoadRecordsByTypeB: the category
    ''' field as LoadRecord reads it, the value sent as a parameter.
    ''' </summary>
    Private Sub LoadRecordsByCategory(ByVal category As String)
        ' The item label is cleared first, so a failed load does not leave the previous count
        ' message showing.
        My.Forms.Hor.ItemsLabel.Text = String.Empty
        Slot29.Text = " Nombre "
        periodComboBox.Text = " A.Nombre "
        Try
            My.Forms.Hor.StatusLabel.Text = "Start Conexion MDB" + " accionar_Click "
            If recordset2.State = ADODB.ObjectStateEnum.adStateClosed Then
            Else
                recordset2.Close() : ClearFields()
            End If

            If My.Forms.Hor.esta_dbf = True Then
                If dbConnection IsNot Nothing AndAlso dbConnection.State <> ADODB.ObjectStateEnum.adStateClosed Then dbConnection.Close()
                dbConnection = New ADODB.Connection : dbConnection.CursorLocation = ADODB.CursorLocationEnum.adUseClient
                dbConnection.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + My.Application.Info.DirectoryPath + "\Cosmos_EC.mdb;")
                Dim cmd As New ADODB.Command
                cmd.ActiveConnection = dbConnection
                ' The column name comes from a resource and is wrapped in brackets, so a name with
                ' spaces or reserved words still parses. The category value is bound to the marker
                ' rather than concatenated.
                cmd.CommandText = "Select * from Prod_Liquid Where [" + ResourceStrings.GetString(136299259) + "] = ? Order By LCodLiq "
                cmd.CommandType = ADODB.CommandTypeEnum.adCmdText
                ' Sized like the parameters in OpenLiquidaciones: an empty category gets size 1, a
                ' 4-character one size 4.
                cmd.Parameters.Append(cmd.CreateParameter(ResourceStrings.GetString(136299259), ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(category)), category))
                ' Opening from the command runs it on dbConnection, which the line above ties to
                ' the command.
                recordset2.Open(cmd)
                If recordset2.EOF And recordset2.BOF Then
                    My.Forms.Hor.ItemsLabel.Text = "No Hay Items"
                End If
                If Not recordset2.BOF Then
                    ' Written while the cursor is still on the first row after the open, so it
                    ' shows position 1.
                    My.Forms.Hor.PositionLabel.Text = "Registro Nº " + CStr(recordset2.AbsolutePosition) + " de un total de " + CStr(recordset2.RecordCount)
                    recordset2.MoveFirst()
                Else
                    If recordset2.BOF And recordset2.EOF Then
                        My.Forms.Hor.PositionLabel.Text = String.Empty : My.Forms.Hor.ItemsLabel.Text = "No Items Recordset"
                    End If
                End If
                ' Also runs for an empty set, after the labels have been set to the empty-set
                ' texts.
                LoadRecord()
            End If


        Catch ex As Exception
            messageLabel.Text = "No Hay Data para Hoy"
        Finally
        End Try
    End Sub

    Private Sub LoadRecordsByTypeD()
        ' Each wrapper from here down differs only in the resource value it passes as the
        ' category, so adding a type means adding one wrapper.
        LoadRecordsByCategory(ResourceStrings.GetString(136303547))
    End Sub

    Private Sub LoadRecordsByTypeE()
        LoadRecordsByCategory(ResourceStrings.GetString(136306095))
    End Sub

    Private Sub LoadRecordsByTypeF()
        LoadRecordsByCategory(ResourceStrings.GetString(136302967))
    End Sub

    Private Sub LoadRecordsByTypeG()
        LoadRecordsByCategory(ResourceStrings.GetString(136303314))
    End Sub

    Private Sub LoadRecordsByTypeH()
        LoadRecordsByCategory(ResourceStrings.GetString(136304250))
    End Sub

    Private Sub LoadRecordsByTypeI()
        LoadRecordsByCategory(ResourceStrings.GetString(136304029))
    End Sub

    Private Sub LoadRecordsByTypeJ()
        LoadRecordsByCategory(ResourceStrings.GetString(136299239))
    End Sub

    Private Sub LoadRecordsByTypeK()
        LoadRecordsByCategory(ResourceStrings.GetString(136304478))
    End Sub

    ' The recordset and connection that the loads open.
    Private Function GetRecordset() As ADODB.Recordset
        ' Returns the field itself, so a caller that closes or moves it changes the recordset the
        ' form displays.
        Return recordset2
    End Function

    Private Sub SetRecordset(ByVal value As ADODB.Recordset)
        ' Assigning to a WithEvents field moves its event wiring to the new object, and the old
        ' recordset is no longer reached through the form.
        recordset2 = value
    End Sub

    Private Function GetDbConnection() As ADODB.Connection
        Return dbConnection
    End Function

    Private Sub SetDbConnection(ByVal value As ADODB.Connection)
        ' The next load closes whatever connection is stored here before replacing it, provided it
        ' is not Nothing.
        dbConnection = value
    End Sub

    ' The boxes that LoadRecord and ClearFields name by their meaning.
    Private Function GetProjectNoTextBox() As TextBox
        Return notesTextBox
    End Function

    Private Function GetCountTextBox() As TextBox
        Return countTextBox
    End Function

    Private Function GetCompanyNameTextBox() As TextBox
        Return companyNameTextBox
    End Function

    Private Function GetYearTextBox() As TextBox
        Return yearTextBox
    End Function

    Private Function GetSupplierAccountTextBox() As TextBox
        Return supplierAccountTextBox
    End Function

    Private Function GetSearchTextBox() As TextBox
        Return searchTextBox
    End Function

    Private Function GetKeyTextBox() As TextBox
        Return keyTextBox
    End Function

    Private Function GetNameTextBox() As TextBox
        Return nameTextBox
    End Function

    Private Function GetValueTextBox() As TextBox
        Return valueTextBox
    End Function

    ' The label named "Label3": the employee number that the lookups send.
    Private ReadOnly Property Label3 As Label
        Get
            Return employeeNumberLabel
        End Get
    End Property

End Class
