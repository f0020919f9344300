' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement and
' this machine cannot run. It keeps the calls the program makes and does the work in SQLite
' through Mono.Data.Sqlite: "Data Source=|DataDirectory|\db1.mdb" opens db1.mdb in the
' application's folder (or the AppDomain's "DataDirectory"), and "?" placeholders bind in the
' order the parameters were added, whatever their names.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Sub Open()
            Dim builder As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim dataDirectory As String = If(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), AppDomain.CurrentDomain.BaseDirectory)
            Dim file As String = CStr(builder("Data Source")).Replace("|DataDirectory|", dataDirectory & "\")
            file = file.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Sqlite = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ' Rows are read at once; the reader hands them out until it is closed.
        Public Function ExecuteReader() As OleDbDataReader
            Dim table As New DataTable
            Using reader As SqliteDataReader = ToSqlite().ExecuteReader()
                table.Load(reader)
            End Using
            Return New OleDbDataReader(table)
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        Friend Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, Connection.Sqlite)
            For Each value As Object In Parameters.Values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return command
        End Function
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ' The name is kept by OLE DB only for show: placeholders are bound by position.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly rows As DataRowCollection
        Private position As Integer = -1

        Friend Sub New(ByVal table As DataTable)
            rows = table.Rows
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return rows.Count > 0
            End Get
        End Property

        Public Function Read() As Boolean
            position += 1
            Return position < rows.Count
        End Function

        Public Sub Close()
            position = rows.Count
        End Sub

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return rows(position)(ordinal)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, selectConnection))
        End Sub

        ' As with Jet, a closed connection is opened for the fill and closed again after it.
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim connection As OleDbConnection = SelectCommand.Connection
            Dim opened As Boolean = connection.Sqlite Is Nothing
            If opened Then connection.Open()
            Try
                Return New SqliteDataAdapter(SelectCommand.ToSqlite()).Fill(dataSet, srcTable)
            Finally
                If opened Then connection.Close()
            End Try
        End Function
    End Class

End Namespace
