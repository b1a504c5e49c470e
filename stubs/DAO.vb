' Stand-in for the DAO database engine (the COM library that opens Access files), which this
' machine cannot have: DBEngine, Database, Recordset and Field. It works over SQLite, like the
' ADODB stand-in, with only the members the program calls; a refused insert raises COMException,
' as DAO does.
Imports System.Runtime.InteropServices
Imports Mono.Data.Sqlite

Namespace DAO
    Public Class DBEngine
        Public Function OpenDatabase(ByVal path As String) As Database
            Return New Database(ADODB.Connection.OpenSqlite("Data Source=" & path))
        End Function
    End Class

    Public Class Database
        Private ReadOnly _db As SqliteConnection

        Friend Sub New(ByVal db As SqliteConnection)
            _db = db
        End Sub

        ' Runs the query to learn its columns and base table; the rows themselves are not read.
        Public Function OpenRecordset(ByVal sql As String) As Recordset
            Dim columns As New List(Of String)
            Try
                Using cmd As SqliteCommand = _db.CreateCommand()
                    cmd.CommandText = sql
                    Using reader As SqliteDataReader = cmd.ExecuteReader()
                        For i As Integer = 0 To reader.FieldCount - 1
                            columns.Add(reader.GetName(i))
                        Next
                    End Using
                End Using
            Catch ex As SqliteException
                Throw New COMException(ex.Message, ex)
            End Try
            Return New Recordset(_db, ADODB.Connection.BaseTable(sql), columns)
        End Function

        Public Sub Close()
            _db.Close()
        End Sub
    End Class

    Public Class Recordset
        Private ReadOnly _db As SqliteConnection
        Private ReadOnly _table As String
        Private ReadOnly _columns As List(Of String)
        Private _pending As Dictionary(Of String, Object)

        Friend Sub New(ByVal db As SqliteConnection, ByVal table As String, ByVal columns As List(Of String))
            _db = db
            _table = table
            _columns = columns
        End Sub

        Public Sub AddNew()
            _pending = New Dictionary(Of String, Object)
        End Sub

        Public ReadOnly Property Fields(ByVal name As String) As Field
            Get
                If Not _columns.Contains(name) Then Throw New COMException("Item not found in this collection.")
                Return New Field(Me, name)
            End Get
        End Property

        Friend Sub SetValue(ByVal name As String, ByVal value As Object)
            If _pending Is Nothing Then Throw New COMException("Update or CancelUpdate without AddNew or Edit.")
            _pending(name) = If(value, DBNull.Value)
        End Sub

        ' Inserts the row that AddNew began.
        Public Sub Update(Optional ByVal updateType As Integer = 1, Optional ByVal force As Boolean = False)
            If _pending Is Nothing Then Throw New COMException("Update or CancelUpdate without AddNew or Edit.")
            Dim names As New List(Of String)(_pending.Keys)
            Try
                Using cmd As SqliteCommand = _db.CreateCommand()
                    cmd.CommandText = "INSERT INTO [" & _table & "] ([" & String.Join("], [", names) & "]) VALUES (" & String.Join(", ", names.ConvertAll(Function(n) "?")) & ")"
                    For Each name As String In names
                        cmd.Parameters.Add(New SqliteParameter With {.Value = _pending(name)})
                    Next
                    cmd.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                Throw New COMException(ex.Message, ex)
            Finally
                _pending = Nothing
            End Try
        End Sub

        Public Sub Close()
            _pending = Nothing
        End Sub
    End Class

    Public Class Field
        Private ReadOnly _owner As Recordset
        Private ReadOnly _name As String

        Friend Sub New(ByVal owner As Recordset, ByVal name As String)
            _owner = owner
            _name = name
        End Sub

        Public WriteOnly Property Value As Object
            Set(ByVal v As Object)
                _owner.SetValue(_name, v)
            End Set
        End Property
    End Class
End Namespace
