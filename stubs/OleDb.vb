' Stand-in for the Jet OLE DB provider, which Mono does not implement and this machine cannot have.
' OleDbConnection, OleDbDataAdapter and OleDbCommand carry only the members the program calls, and
' hand its SQL on to the PostgreSQL database named after the Data Source file (first_database.mdb:
' first_database) through Npgsql. Host, port and user come from PGHOST, PGPORT and PGUSER, else the server on this machine.
Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Private ReadOnly settings As New Common.DbConnectionStringBuilder
        Friend connection As Npgsql.NpgsqlConnection

        Public Property ConnectionString As String
            Get
                Return settings.ConnectionString
            End Get
            Set(value As String)
                settings.ConnectionString = value
            End Set
        End Property

        Public Sub Open()
            Dim target As New Npgsql.NpgsqlConnectionStringBuilder With {
                .Host = If(Environment.GetEnvironmentVariable("PGHOST"), "127.0.0.1"),
                .Port = CInt(If(Environment.GetEnvironmentVariable("PGPORT"), "5432")),
                .Username = If(Environment.GetEnvironmentVariable("PGUSER"), "postgres"),
                .Database = IO.Path.GetFileNameWithoutExtension(settings("Data Source").ToString().Trim())}
            connection = New Npgsql.NpgsqlConnection(target.ConnectionString)
            connection.Open()
        End Sub

        Public Sub Close()
            If connection IsNot Nothing Then connection.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly adapter As Npgsql.NpgsqlDataAdapter

        Public Sub New(sql As String, con As OleDbConnection)
            adapter = New Npgsql.NpgsqlDataAdapter(sql, con.connection)
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return adapter.Fill(dataSet, srcTable)
        End Function
    End Class

    ' A statement with a ? for each value, and the values added in the same order, as OLE DB takes them.
    Public Class OleDbCommand
        Private ReadOnly sql As String
        Private ReadOnly con As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(sql As String, con As OleDbConnection)
            Me.sql = sql
            Me.con = con
        End Sub

        ' PostgreSQL takes named values, so the n-th ? becomes @pn.
        Public Function ExecuteNonQuery() As Integer
            Dim parts = sql.Split("?"c)
            Using command As New Npgsql.NpgsqlCommand(parts(0), con.connection)
                For n = 1 To parts.Length - 1
                    command.CommandText &= "@p" & n & parts(n)
                    command.Parameters.AddWithValue("p" & n, Parameters.values(n - 1))
                Next
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly values As New ArrayList

        Public Sub AddWithValue(parameterName As String, value As Object)
            values.Add(value)
        End Sub
    End Class
End Namespace
