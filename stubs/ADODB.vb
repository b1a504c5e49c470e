' Stand-in for the ADODB COM library (ActiveX Data Objects), which this machine cannot have:
' a small working replacement over SQLite (Mono.Data.Sqlite), with only the members the program
' calls. "Data Source=" names the database file; backslashes read as folder separators.
Imports System.Runtime.InteropServices
Imports Mono.Data.Sqlite

Namespace ADODB

    Public Enum CommandTypeEnum
        adCmdText = 1
    End Enum

    Public Enum CursorLocationEnum
        adUseServer = 2
        adUseClient = 3
    End Enum

    Public Enum CursorTypeEnum
        adOpenStatic = 3
    End Enum

    Public Enum LockTypeEnum
        adLockOptimistic = 3
    End Enum

    Public Enum DataTypeEnum
        adVarWChar = 202
    End Enum

    Public Enum ParameterDirectionEnum
        adParamInput = 1
    End Enum

    Public Enum ObjectStateEnum
        adStateClosed = 0
        adStateOpen = 1
    End Enum

    Public Class Connection
        Public CursorLocation As CursorLocationEnum = CursorLocationEnum.adUseServer
        Friend Db As SqliteConnection

        Public Sub Open(ByVal connectionString As String)
            If Db IsNot Nothing Then Throw AdoError("The connection is already open.")
            Db = OpenSqlite(connectionString)
        End Sub

        Public ReadOnly Property State As ObjectStateEnum
            Get
                Return If(Db IsNot Nothing, ObjectStateEnum.adStateOpen, ObjectStateEnum.adStateClosed)
            End Get
        End Property

        Public Sub Close()
            If Db Is Nothing Then Throw AdoError("Operation is not allowed when the object is closed.")
            Db.Close()
            Db = Nothing
        End Sub

        ' Opens the file that "Data Source=" names; a missing file is an error, as it is for Jet.
        Friend Shared Function OpenSqlite(ByVal connectionString As String) As SqliteConnection
            Dim path As String = Nothing
            For Each part As String In connectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then path = pair(1).Trim()
            Next
            If path Is Nothing Then Throw AdoError("No data source is named in the connection string.")
            path = path.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If Not IO.File.Exists(path) Then Throw AdoError("Could not find file '" & path & "'.")
            Dim db As New SqliteConnection("Data Source=" & path)
            db.Open()
            Return db
        End Function

        ' The table a query reads from: the name after its first FROM, or Nothing.
        Friend Shared Function BaseTable(ByVal sql As String) As String
            Dim m As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(sql, "\bfrom\s+\[?(\w+)", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Return If(m.Success, m.Groups(1).Value, Nothing)
        End Function

        Friend Shared Function AdoError(ByVal message As String, Optional ByVal inner As Exception = Nothing) As COMException
            Return New COMException(message, inner)
        End Function
    End Class

    Public Class ConnectionClass
        Inherits Connection
    End Class

    Public Class Parameter
        Public Value As Object
    End Class

    Public Class Parameters
        Friend ReadOnly Items As New List(Of Parameter)

        Public Sub Append(ByVal item As Parameter)
            Items.Add(item)
        End Sub
    End Class

    Public Class Command
        Public ActiveConnection As Connection
        Public CommandText As String
        Public CommandType As CommandTypeEnum = CommandTypeEnum.adCmdText
        Public ReadOnly Parameters As New Parameters

        Public Function CreateParameter(ByVal name As String, ByVal type As DataTypeEnum, ByVal direction As ParameterDirectionEnum, ByVal size As Integer, ByVal value As Object) As Parameter
            Return New Parameter With {.Value = value}
        End Function
    End Class

    Public Class CommandClass
        Inherits Command
    End Class

    Public Class Field
        Private ReadOnly _owner As Recordset
        Private ReadOnly _index As Integer

        Friend Sub New(ByVal owner As Recordset, ByVal index As Integer)
            _owner = owner
            _index = index
        End Sub

        Public ReadOnly Property Value As Object
            Get
                Return _owner.CurrentRow()(_index)
            End Get
        End Property
    End Class

    Public Class Fields
        Private ReadOnly _owner As Recordset

        Friend Sub New(ByVal owner As Recordset)
            _owner = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Field
            Get
                Dim index As Integer = _owner.Columns.FindIndex(Function(c) String.Equals(c, name, StringComparison.OrdinalIgnoreCase))
                If index < 0 Then Throw Connection.AdoError("Item cannot be found in the collection corresponding to the requested name or ordinal.")
                Return New Field(_owner, index)
            End Get
        End Property
    End Class

    ' Rows are read once on Open and held for the cursor; a deleted row stays current until a move.
    Public Class Recordset
        Public ActiveConnection As Connection
        Friend Columns As New List(Of String)
        Private _rows As New List(Of Object())
        Private _deleted As New List(Of Boolean)
        Private _position As Integer
        Private _isOpen As Boolean
        Private _table As String

        Public ReadOnly Property State As ObjectStateEnum
            Get
                Return If(_isOpen, ObjectStateEnum.adStateOpen, ObjectStateEnum.adStateClosed)
            End Get
        End Property

        Public Sub Open(Optional ByVal source As Object = Nothing, Optional ByVal activeConnection As Object = Nothing, Optional ByVal cursorType As CursorTypeEnum = -1, Optional ByVal lockType As LockTypeEnum = -1, Optional ByVal options As Integer = -1)
            If _isOpen Then Throw Connection.AdoError("Operation is not allowed when the object is open.")
            Dim sql As String
            Dim values As New List(Of Object)
            Dim command As Command = TryCast(source, Command)
            If command IsNot Nothing Then
                Me.ActiveConnection = command.ActiveConnection
                sql = command.CommandText
                For Each p As Parameter In command.Parameters.Items
                    values.Add(p.Value)
                Next
            Else
                If activeConnection IsNot Nothing Then Me.ActiveConnection = CType(activeConnection, Connection)
                sql = CStr(source)
            End If
            If Me.ActiveConnection Is Nothing OrElse Me.ActiveConnection.Db Is Nothing Then
                Throw Connection.AdoError("The connection cannot be used to perform this operation. It is either closed or invalid in this context.")
            End If
            Columns = New List(Of String)
            _rows = New List(Of Object())
            _deleted = New List(Of Boolean)
            Try
                Using cmd As SqliteCommand = Me.ActiveConnection.Db.CreateCommand()
                    cmd.CommandText = sql
                    For Each v As Object In values
                        cmd.Parameters.Add(New SqliteParameter With {.Value = v})
                    Next
                    Using reader As SqliteDataReader = cmd.ExecuteReader()
                        For i As Integer = 0 To reader.FieldCount - 1
                            Columns.Add(reader.GetName(i))
                        Next
                        While reader.Read()
                            Dim row(reader.FieldCount - 1) As Object
                            reader.GetValues(row)
                            _rows.Add(row)
                            _deleted.Add(False)
                        End While
                    End Using
                End Using
            Catch ex As SqliteException
                Throw Connection.AdoError(ex.Message, ex)
            End Try
            _table = Connection.BaseTable(sql)
            _position = 0
            _isOpen = True
        End Sub

        Public Sub Close()
            If Not _isOpen Then Throw Connection.AdoError("Operation is not allowed when the object is closed.")
            _isOpen = False
        End Sub

        Public ReadOnly Property BOF As Boolean
            Get
                Return OpenState() AndAlso (_position < 0 OrElse IsEmpty())
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean
            Get
                Return OpenState() AndAlso (_position >= _rows.Count OrElse IsEmpty())
            End Get
        End Property

        Public ReadOnly Property RecordCount As Integer
            Get
                OpenState()
                Return _deleted.FindAll(Function(d) Not d).Count
            End Get
        End Property

        ' 1-based among the rows not deleted; -2 before the first, -3 after the last, as ADO gives.
        Public ReadOnly Property AbsolutePosition As Integer
            Get
                If BOF Then Return -2
                If EOF Then Return -3
                Return _deleted.GetRange(0, _position + 1).FindAll(Function(d) Not d).Count
            End Get
        End Property

        Public ReadOnly Property Fields As Fields
            Get
                OpenState()
                Return New Fields(Me)
            End Get
        End Property

        Public Sub MoveFirst()
            If RecordCount = 0 Then Throw NoCurrentRecord()
            _position = NextLive(-1, 1)
        End Sub

        Public Sub MoveLast()
            If RecordCount = 0 Then Throw NoCurrentRecord()
            _position = NextLive(_rows.Count, -1)
        End Sub

        Public Sub MoveNext()
            If EOF Then Throw NoCurrentRecord()
            _position = NextLive(_position, 1)
        End Sub

        Public Sub MovePrevious()
            If BOF Then Throw NoCurrentRecord()
            _position = NextLive(_position, -1)
        End Sub

        ' Removes the current row from the file, matched on every column of the row as it was read.
        Public Sub Delete()
            Dim row() As Object = CurrentRow()
            If _table Is Nothing Then Throw Connection.AdoError("The recordset has no base table to delete from.")
            Try
                Using cmd As SqliteCommand = ActiveConnection.Db.CreateCommand()
                    Dim conditions As New List(Of String)
                    For i As Integer = 0 To Columns.Count - 1
                        conditions.Add("[" & Columns(i) & "] IS ?")
                        cmd.Parameters.Add(New SqliteParameter With {.Value = row(i)})
                    Next
                    cmd.CommandText = "DELETE FROM [" & _table & "] WHERE rowid = (SELECT rowid FROM [" & _table & "] WHERE " & String.Join(" AND ", conditions) & " LIMIT 1)"
                    cmd.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                Throw Connection.AdoError(ex.Message, ex)
            End Try
            _deleted(_position) = True
        End Sub

        Friend Function CurrentRow() As Object()
            If BOF OrElse EOF Then Throw NoCurrentRecord()
            If _deleted(_position) Then Throw Connection.AdoError("Row handle referred to a deleted row or a row marked for deletion.")
            Return _rows(_position)
        End Function

        ' No row left, unless the one just deleted is still current.
        Private Function IsEmpty() As Boolean
            Return RecordCount = 0 AndAlso Not (_position >= 0 AndAlso _position < _rows.Count)
        End Function

        Private Function NextLive(ByVal start As Integer, ByVal stepBy As Integer) As Integer
            Dim i As Integer = start + stepBy
            While i >= 0 AndAlso i < _rows.Count AndAlso _deleted(i)
                i += stepBy
            End While
            Return i
        End Function

        Private Function OpenState() As Boolean
            If Not _isOpen Then Throw Connection.AdoError("Operation is not allowed when the object is closed.")
            Return True
        End Function

        Private Shared Function NoCurrentRecord() As COMException
            Return Connection.AdoError("Either BOF or EOF is True, or the current record has been deleted. Requested operation requires a current record.")
        End Function
    End Class

    Public Class RecordsetClass
        Inherits Recordset
    End Class

End Namespace
