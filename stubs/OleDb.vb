' Stands in for the Jet OLE DB provider (System.Data.OleDb), which doesn't exist here: Mono's own
' OleDb classes throw from their constructors. It holds only the members that the forms call and
' hands their SQL, as given, to SQLite through Mono.Data.Sqlite, on the file that the connection
' string's data source names.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ' Jet resolves a relative data source against the current directory and refuses a missing
        ' file. Each statement gets a connection of its own, closed when it is done, so nothing that
        ' a form leaves open keeps the file locked.
        Friend Function OpenDatabase() As SqliteConnection
            Dim jet As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim db As New SqliteConnection("Data Source=" & Path.GetFullPath(CStr(jet("data source")).Trim()) & ";FailIfMissing=True")
            db.Open()
            Return db
        End Function

        Public Sub Open()
            OpenDatabase().Close()
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of Object)

        ' OLE DB binds by position: the name is not used.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        ' The values go to the ? and @name markers in the order in which they stand in the SQL.
        Friend Function Prepare(ByVal db As SqliteConnection) As SqliteCommand
            Dim command As New SqliteCommand(CommandText, db)
            Dim position As Integer = 0
            For Each marker As Match In Regex.Matches(CommandText, "'[^']*'|\?|@\w+")
                If marker.Value.StartsWith("'") Then Continue For
                Dim parameter As New SqliteParameter With {.Value = Parameters(position)}
                If marker.Value <> "?" Then parameter.ParameterName = marker.Value
                command.Parameters.Add(parameter)
                position += 1
            Next
            Return command
        End Function

        Friend Sub Fill(ByVal data As DataSet, ByVal tableName As String)
            Using db As SqliteConnection = Connection.OpenDatabase()
                Call New SqliteDataAdapter(Prepare(db)).Fill(data, tableName)
            End Using
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Dim data As New DataSet
            Fill(data, "rows")
            Return New OleDbDataReader(data.Tables("rows"))
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using db As SqliteConnection = Connection.OpenDatabase()
                Return Prepare(db).ExecuteNonQuery()
            End Using
        End Function
    End Class

    ' The rows are read in full when the command runs, so the reader holds no lock on the file.
    Public Class OleDbDataReader
        Private ReadOnly rows As DataTable
        Private position As Integer = -1

        Friend Sub New(ByVal rows As DataTable)
            Me.rows = rows
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return rows.Rows.Count > 0
            End Get
        End Property

        Public Function Read() As Boolean
            position += 1
            Return position < rows.Rows.Count
        End Function

        ' Columns are found by name without regard to case, as Jet finds them.
        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return rows.Rows(position)(name)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand With {.CommandText = selectCommandText, .Connection = selectConnection}
        End Sub

        Public Sub Fill(ByVal dataSet As DataSet, ByVal srcTable As String)
            SelectCommand.Fill(dataSet, srcTable)
        End Sub
    End Class

End Namespace
