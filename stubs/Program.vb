' Starts the stand-ins for SQL Server (TdsServer) and for the kidsOps web service (KidsOpsService)
' on 127.0.0.1, keeping their data under the folder given as the first argument.
Module Program
    Sub Main(args As String())
        Dim dataFolder As String = If(args.Length > 0, args(0), "stubs/data")
        IO.Directory.CreateDirectory(dataFolder)
        Dim sql As New TdsServer(14330, IO.Path.Combine(dataFolder, "myWordsDatabase.db"), "src/myWordsDatabase.sql")
        sql.Start()
        Dim kidsOps As New KidsOpsService("http://127.0.0.1:8731/", IO.Path.Combine(dataFolder, "uploads"))
        kidsOps.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1:14330, kidsOps stand-in on http://127.0.0.1:8731/")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
