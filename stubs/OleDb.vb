' Stand-in for the Jet OLE DB provider, which Mono does not implement and this machine cannot have.
' OleDbConnection and OleDbDataAdapter carry only the members the program calls, and hand its SQL on
' to the PostgreSQL database named after the Data Source file (first_database.mdb: first_database)
' through Npgsql. Host, port and user come from PGHOST, PGPORT and PGUSER, else the server on this machine.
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
End Namespace
