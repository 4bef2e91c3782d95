' Stands in for SQL Server: a small server on 127.0.0.1 that speaks enough TDS for the program's
' SqlClient (pre-login without encryption, login, SQL batches, RPC calls, transactions) and keeps
' each catalog (Initial Catalog) in one SQLite file of the data folder, translating the T-SQL that
' the program and its schema use.
'
' Usage: dotnet SqlServer.dll <port> <dataFolder> <schema.sql>
Module Program

    Function Main(args As String()) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: SqlServer <port> <dataFolder> <schema.sql>")
            Return 2
        End If
        Dim port = Integer.Parse(args(0))
        Dim store As New CatalogStore(Path.GetFullPath(args(1)), Path.GetFullPath(args(2)))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Console.Out.Flush()
        Dim spid = 50
        Do
            Dim client = listener.AcceptTcpClient()
            spid += 1
            Dim session As New TdsSession(client, store, spid)
            Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Function

End Module

' The data folder: one SQLite file per catalog, made from the schema script when first asked for.
Class CatalogStore

    Public ReadOnly DataFolder As String
    Private ReadOnly _schemaFile As String
    Private ReadOnly _lock As New Object()

    Sub New(dataFolder As String, schemaFile As String)
        Me.DataFolder = dataFolder
        _schemaFile = schemaFile
        Directory.CreateDirectory(dataFolder)
    End Sub

    Function FileFor(catalog As String) As String
        Dim name = catalog
        For Each c In Path.GetInvalidFileNameChars().Concat({"\"c, ":"c, "*"c, "?"c, """"c, "<"c, ">"c, "|"c})
            name = name.Replace(c, "_"c)
        Next
        If name = "" Then name = "master"
        Return Path.Combine(DataFolder, name & ".sqlite")
    End Function

    ' Opens the catalog, creating it from the schema script when its file does not exist yet.
    Function Open(catalog As String) As SqlRunner
        SyncLock _lock
            Dim file = FileFor(catalog)
            If Not IO.File.Exists(file) Then
                Dim runner As New SqlRunner(Me, catalog, file)
                Try
                    runner.RunScript(IO.File.ReadAllText(_schemaFile))
                Catch
                    runner.Dispose()
                    SqliteConnection.ClearAllPools()
                    IO.File.Delete(file)
                    Throw
                End Try
                Return runner
            End If
            Return New SqlRunner(Me, catalog, file)
        End SyncLock
    End Function

End Class
