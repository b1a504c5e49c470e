' Runs the record form's commands against a shared ADO recordset and connection, which it reaches
' only through GetRecordset and GetDbConnection. The navigation buttons move the cursor and wrap
' at either end. Each navigation then writes "absolute position … record count" into the main
' form's position label and calls LoadRecord to show the row. Closing the form, and any error
' during a delete, closes the recordset before its connection, clears both references and closes
' the form. The load buttons each hand off to one loader routine, and two helpers fill a combo box
' from one column of a SQL query.
Partial Friend NotInheritable Class EntryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binds to the ANSI entry point of the Win32 ShellExecute, with the window handle taken as a
    ''' 32-bit Integer, so callers pass Handle.ToInt32.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' Asks for confirmation with No as the default button. On Yes it deletes the current row,
    ''' confirms, and steps forward. On No it skips the delete but still refreshes the position
    ''' label and reloads the current row. Example: deleting record 5 of 5 moves to EOF, which wraps
    ''' to the first record, so the label then shows position 1.
    ''' </summary>
    Private Sub DeleteCurrentRecord()

        ' The handler covers the whole routine, so a failed delete or move is shown and then
        ' closes the connection and the form.
        On Error GoTo ErrHandler
        If MsgBox(ResourceStrings.GetString(136284445), MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
            GetRecordset().Delete()
            MsgBox(ResourceStrings.GetString(136284456))
            GetRecordset().MoveNext()
        End If
        ' Deleting the last row leaves the cursor past the end, so it wraps back to the first
        ' record, unless no record is left.
        If GetRecordset().EOF = True And GetRecordset().BOF = False Then GetRecordset().MoveFirst()
        AppContext.Forms.GetMainForm().GetPositionLabel().Text = ResourceStrings.GetString(136282947) & GetRecordset().AbsolutePosition & ResourceStrings.GetString(136282994) & GetRecordset().RecordCount
        LoadRecord()
        ' BOF still being true after the wrap means the recordset is empty, so the fields are
        ' emptied and the status line reports it.
        If GetRecordset().BOF = True Then
            ClearFields()
            AppContext.Forms.GetMainForm().GetStatusLabel().Text = ResourceStrings.GetString(136282688)
        End If
        Exit Sub
' Any error in a delete is reported and then ends the session, because CloseDatabase also closes
' the form.
ErrHandler:
        ShowError()
        CloseDatabase()
    End Sub

    ''' <summary>
    ''' Reads the current Err object, so it must run inside an error handler before anything resets
    ''' Err. Number, description and source are joined with resource separators into one critical
    ''' message.
    ''' </summary>
    Private Sub ShowError()

        MsgBox(ResourceStrings.GetString(136301668) & Err.Number & ResourceStrings.GetString(136302487) & Err.Description & ResourceStrings.GetString(136302525) & Err.Source, MsgBoxStyle.Critical)

    End Sub

    ''' <summary>
    ''' Shell-executes a path made from the application directory plus a resource suffix, with no
    ''' parameters, the application directory as working folder and show command 1.
    ''' </summary>
    Private Sub OpenDataFolder()
        Dim l_hwnd As Integer = Me.Handle.ToInt32
        Dim l_lpOperation As String = ResourceStrings.GetString(136310574)
        Dim l_lpFile As String = AppContext.Application.Info.DirectoryPath & ResourceStrings.GetString(136284481)
        Dim l_lpParameters As String = String.Empty
        Dim l_lpdirectory As String = AppContext.Application.Info.DirectoryPath
        ShellExecute(l_hwnd, l_lpOperation, l_lpFile, l_lpParameters, l_lpdirectory, 1)
    End Sub


    ''' <summary>
    ''' Closes the recordset before the connection it belongs to. If any step fails, the remaining
    ''' steps are skipped, a message is shown, and the form is still closed.
    ''' </summary>
    Private Sub CloseDatabase()

        On Error GoTo ErrHandler
        GetRecordset().Close()
        GetDbConnection().Close()
        SetRecordset(Nothing)
        SetDbConnection(Nothing)
        Me.Close()
        Exit Sub
ErrHandler:
        MsgBox(ResourceStrings.GetString(136284517))
        Me.Close()

    End Sub

    ''' <summary>
    ''' Fills the combo with one column of every row the query returns, in recordset order. Example:
    ''' a query returning three rows adds three items. The list is cleared first, so a failure
    ''' leaves it empty or partly filled. The cursor is static with optimistic locking on the shared
    ''' connection, and -1 leaves the command type unspecified.
    ''' </summary>
    Public Function FillComboFromQuery(ByRef SQL As String, ByRef ctlList As System.Windows.Forms.ComboBox, ByRef ColumnName As String) As Boolean

        Dim Results As ADODB.Recordset
        On Error GoTo ErrHandler
        ctlList.Items.Clear() 'Clear the previous entries
        Results = New ADODB.Recordset
        'Define the recordset using a SQL statement and an ADODB.Connection object.
        Results.Open(SQL, GetDbConnection(), ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic, -1)
        ' True is set before the loop, so an error while reading rows still reaches the handler,
        ' which resets the result to False.
        FillComboFromQuery = True
        'Move through the recordset and add the data from a column to the combo box.
        Do Until Results.EOF = True
            ctlList.Items.Add(Results.Fields(ColumnName).Value) 'Use this line for ListBox or ComboBox
            Results.MoveNext()
        Loop
        Results.Close()
ExitPoint:
        Exit Function


' The error may occur before Open succeeded, so the recordset is closed only when it is not
' already closed.
ErrHandler:
        FillComboFromQuery = False
        MsgBox(Err.Description)
        If Results.State <> ADODB.ObjectStateEnum.adStateClosed Then Results.Close()
        Results = Nothing
        GoTo ExitPoint 'Use this line when error trapping with labels.


    End Function
    ''' <summary>
    ''' Performs the same steps as FillComboFromQuery: it clears the combo, opens the query on the
    ''' shared connection and adds one column per row.
    ''' </summary>
    Public Function FillComboFromSource(ByRef SQL As String, ByRef ctlList As System.Windows.Forms.ComboBox, ByRef ColumnName As String) As Boolean

        Dim Results As ADODB.Recordset
        On Error GoTo ErrHandler
        ctlList.Items.Clear() 'Clear the previous entries
        Results = New ADODB.Recordset
        'Define the recordset using a SQL statement and an ADODB.Connection object.
        Results.Open(SQL, GetDbConnection(), ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic, -1)
        FillComboFromSource = True
        'Move through the recordset and add the data from a column to the combo box.
        Do Until Results.EOF = True
            ctlList.Items.Add(Results.Fields(ColumnName).Value) 'Use this line for ListBox or ComboBox
            Results.MoveNext()
        Loop
        Results.Close()
ExitPoint:
        Exit Function


ErrHandler:
        FillComboFromSource = False
        MsgBox(Err.Description)
        If Results.State <> ADODB.ObjectStateEnum.adStateClosed Then Results.Close()
        Results = Nothing
        GoTo ExitPoint 'Use this line when error trapping with labels.

    End Function


    ''' <summary>
    ''' Advances with wraparound. Away from EOF it moves next, and if that lands on EOF it goes back
    ''' to the first record. Example: at 5 of 5, MoveNext hits EOF, so the label becomes 1 of 5.
    ''' Already at EOF, an empty recordset (BOF too) only sets a status message; otherwise the
    ''' cursor goes to the last record.
    ''' </summary>
    Private Sub NavigateNext()

        Dim Nav_Flag As Boolean

        Nav_Flag = Not GetRecordset().EOF

        If Nav_Flag Then

            GetRecordset().MoveNext()

            Nav_Flag = GetRecordset().EOF

            If Nav_Flag Then

                GetRecordset().MoveFirst()

            End If

        Else

            Nav_Flag = GetRecordset().BOF

            If Nav_Flag Then

                AppContext.Forms.GetMainForm().GetStatusLabel().Text = ResourceStrings.GetString(136284378)

            Else

                GetRecordset().MoveLast()

            End If

        End If

        AppContext.Forms.GetMainForm().GetPositionLabel().Text = ResourceStrings.GetString(136282947) & GetRecordset().AbsolutePosition & ResourceStrings.GetString(136282994) & GetRecordset().RecordCount

        LoadRecord()

    End Sub

    ''' <summary>
    ''' Does nothing until the main form reports IsReady. Uses the same wraparound steps as
    ''' NavigateNext. The empty Catch swallows any failure, leaving the labels and fields as they
    ''' were.
    ''' </summary>
    Private Sub MoveNextRecord(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles nextRecordButton.Click

        If AppContext.Forms.GetMainForm().IsReady = False Then Exit Sub

        Try

            Dim Nav_Flag As Boolean

            Nav_Flag = Not GetRecordset().EOF

            If Nav_Flag Then

                GetRecordset().MoveNext()

                Nav_Flag = GetRecordset().EOF

                If Nav_Flag Then

                    GetRecordset().MoveFirst()

                End If

            Else

                Nav_Flag = GetRecordset().BOF

                If Nav_Flag Then

                    AppContext.Forms.GetMainForm().GetStatusLabel().Text = ResourceStrings.GetString(136284378)

                Else

                    GetRecordset().MoveLast()

                End If

            End If

            AppContext.Forms.GetMainForm().GetPositionLabel().Text = ResourceStrings.GetString(136282947) & GetRecordset().AbsolutePosition & ResourceStrings.GetString(136282994) & GetRecordset().RecordCount

            LoadRecord()

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Outside BOF it jumps to the first record. At BOF, the status message is set only when EOF is
    ''' also true, meaning the recordset is empty. The label and LoadRecord still run in every case.
    ''' </summary>
    Private Sub MoveFirstRecord(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles firstRecordButton.Click

        If AppContext.Forms.GetMainForm().IsReady = False Then Exit Sub

        Try

            Dim Nav_Flag As Boolean

            Nav_Flag = Not GetRecordset().BOF

            If Nav_Flag Then

                GetRecordset().MoveFirst()

            Else

                Nav_Flag = GetRecordset().BOF And GetRecordset().EOF

                If Nav_Flag Then

                    AppContext.Forms.GetMainForm().GetStatusLabel().Text = ResourceStrings.GetString(136282981)

                End If
            End If

            AppContext.Forms.GetMainForm().GetPositionLabel().Text = ResourceStrings.GetString(136282947) & GetRecordset().AbsolutePosition & ResourceStrings.GetString(136282994) & GetRecordset().RecordCount

            LoadRecord()

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the next button. From the first record, MovePrevious reaches BOF and wraps to the
    ''' last. Example: at 1 of 5 the label becomes 5 of 5. At BOF with EOF also true, only the
    ''' status message is set; at BOF alone, the cursor moves to the last record.
    ''' </summary>
    Private Sub MovePreviousRecord(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles previousRecordButton.Click
        If AppContext.Forms.GetMainForm().IsReady = False Then Exit Sub

        Try

            Dim Nav_Flag As Boolean

            Nav_Flag = Not GetRecordset().BOF

            If Nav_Flag Then

                GetRecordset().MovePrevious()

                Nav_Flag = GetRecordset().BOF

                If Nav_Flag Then

                    GetRecordset().MoveLast()
                End If
            Else

                Nav_Flag = GetRecordset().EOF

                If Nav_Flag Then

                    AppContext.Forms.GetMainForm().GetStatusLabel().Text = ResourceStrings.GetString(136282688)

                Else
                    GetRecordset().MoveLast()

                End If
            End If

            AppContext.Forms.GetMainForm().GetPositionLabel().Text = ResourceStrings.GetString(136282947) & GetRecordset().AbsolutePosition & ResourceStrings.GetString(136282994) & GetRecordset().RecordCount

            LoadRecord()

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Outside EOF it jumps to the last record. At EOF it moves last only when BOF is false, so an
    ''' empty recordset leaves the cursor where it is and sets no status message.
    ''' </summary>
    Private Sub MoveLastRecord(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lastRecordButton.Click
        If AppContext.Forms.GetMainForm().IsReady = False Then Exit Sub

        Try

            Dim Nav_Flag As Boolean

            Nav_Flag = Not GetRecordset().EOF

            If Nav_Flag Then

                GetRecordset().MoveLast()

            Else

                Nav_Flag = GetRecordset().BOF

                If Nav_Flag = False Then GetRecordset().MoveLast()

            End If

            AppContext.Forms.GetMainForm().GetPositionLabel().Text = ResourceStrings.GetString(136282947) & GetRecordset().AbsolutePosition & ResourceStrings.GetString(136282994) & GetRecordset().RecordCount

            LoadRecord()

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The close steps run inside Try with an empty Catch. Finally always blanks the main form's
    ''' labels and picture and closes the form, so the form closes even when closing the recordset
    ''' or connection fails.
    ''' </summary>
    Private Sub OnCloseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles closeButton.Click

        Try

            GetRecordset().Close()
            GetDbConnection().Close()
            SetRecordset(Nothing)
            SetDbConnection(Nothing)
            Me.Close()

        Catch
        Finally

            AppContext.Forms.GetMainForm().GetTitleLabel().Text = String.Empty
            AppContext.Forms.GetMainForm().GetSubtitleLabel().Text = String.Empty
            AppContext.Forms.GetMainForm().GetPictureBox().Image = Nothing
            AppContext.Forms.GetMainForm().GetCodeLabel().Text = String.Empty
            AppContext.Forms.GetMainForm().GetDescriptionLabel().Text = String.Empty
            AppContext.Forms.GetMainForm().GetPositionLabel().Text = String.Empty
            AppContext.Forms.GetMainForm().GetNotesLabel().Text = String.Empty
            AppContext.Forms.GetMainForm().GetStatusLabel().Text = String.Empty
            Me.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Each load button hands straight to its loader routine and does no other work itself.
    ''' </summary>
    Private Sub OnLoadTypeCClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles loadTypeCButton.Click

        LoadRecordsByTypeC()

    End Sub

    ''' <summary>
    ''' Bound to loadTypeBButton, so despite its name it runs the type B loader.
    ''' </summary>
    Private Sub OnReloadData(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles loadTypeBButton.Click

        LoadRecordsByTypeB()

    End Sub

    Private Sub OnLoadTypeDClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles loadTypeDButton.Click

        LoadRecordsByTypeD()

    End Sub

    Private Sub OnLoadTypeJClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles loadTypeJButton.Click

        LoadRecordsByTypeJ()

    End Sub

    Private Sub OnLoadTypeIClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles loadTypeIButton.Click

        LoadRecordsByTypeI()

    End Sub

    Private Sub OnLoadDefaultClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles loadDefaultButton.Click

        LoadDefaultRecords()

    End Sub

    Private Sub OnLoadTypeEClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles loadTypeEButton.Click

        LoadRecordsByTypeE()

    End Sub

    Private Sub OnLoadTypeHClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles loadTypeHButton.Click

        LoadRecordsByTypeH()

    End Sub

    Private Sub OnLoadTypeKClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles loadTypeKButton.Click

        LoadRecordsByTypeK()

    End Sub

    ''' <summary>
    ''' Unlike the navigation buttons, delete does not check the main form's IsReady flag first.
    ''' </summary>
    Private Sub OnDeleteButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles deleteButton.Click

        DeleteCurrentRecord()

    End Sub

    Private Sub OnLoadTypeFClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles loadTypeFButton.Click
        LoadRecordsByTypeF()
    End Sub

    Private Sub OnLoadTypeGClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles loadTypeGButton.Click
        LoadRecordsByTypeG()
    End Sub

    ''' <summary>
    ''' Header and footer clicks are wired to empty handlers, so clicking those panels has no
    ''' effect.
    ''' </summary>
    Private Sub OnHeaderPanelClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles headerPanel.Click

    End Sub
    Private Sub OnFooterPanelClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles footerPanel.Click

    End Sub
End Class
