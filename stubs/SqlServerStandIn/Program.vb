' A stand-in for SQL Server, for running and testing WindowsApplication1 where no SQL Server can be had.
' It listens on loopback, on the port that the connection string in the program's app.config names,
' speaks the part of SQL Server's TDS protocol that System.Data.SqlClient uses for the program's table
' adapters (TdsSession.vb), and runs their T-SQL in a SQLite database file (SqlTranslation.vb), which it
' creates from the schema script when the file does not exist yet.
Imports System.Data.Common
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length <> 3 Then
            Console.Error.WriteLine("usage: SqlServerStandIn <app.config> <schema.sql> <database file>")
            Return 2
        End If
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim databaseFile As String = Path.GetFullPath(args(2))
        Dim connectionString As String = New SqliteConnectionStringBuilder With {.DataSource = databaseFile}.ToString()
        If Not File.Exists(databaseFile) Then
            Using connection As New SqliteConnection(connectionString)
                connection.Open()
                For Each statement As String In SqlTranslation.Statements(File.ReadAllText(args(1)))
                    Using command As New SqliteCommand(statement, connection)
                        command.ExecuteNonQuery()
                    End Using
                Next
            End Using
        End If
        Dim port As Integer = ReadPort(args(0))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in on loopback port " & port & ", database " & databaseFile)
        Do
            Dim session As New TdsSession(listener.AcceptTcpClient(), connectionString)
            Dim thread As New Thread(AddressOf session.Run) With {.IsBackground = True}
            thread.Start()
        Loop
    End Function

    ' The port of the first connection string in the config file: "Data Source=host,port", 1433 when none is given.
    Private Function ReadPort(ByVal configFile As String) As Integer
        Dim add As XElement = XDocument.Load(configFile).Descendants("connectionStrings").Elements("add").First()
        Dim builder As New DbConnectionStringBuilder With {.ConnectionString = add.@connectionString}
        Dim dataSource() As String = CStr(builder("Data Source")).Split(","c)
        Return If(dataSource.Length > 1, Integer.Parse(dataSource(1).Trim()), 1433)
    End Function

End Module
