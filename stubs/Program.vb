' Starts the stand-ins named on the command line, "sql" for SQL Server (TdsServer) and "kidsops"
' for the kidsOps web service (KidsOpsService), or both when none is named, on 127.0.0.1. Their
' data is kept under stubs/data.
Module Program
    Sub Main(args As String())
        Const dataFolder As String = "stubs/data"
        IO.Directory.CreateDirectory(dataFolder)
        If args.Length = 0 OrElse args.Contains("sql") Then
            Dim sql As New TdsServer(14330, IO.Path.Combine(dataFolder, "myWordsDatabase.db"), "src/myWordsDatabase.sql")
            sql.Start()
            Console.WriteLine("SQL Server stand-in on 127.0.0.1:14330")
        End If
        If args.Length = 0 OrElse args.Contains("kidsops") Then
            Dim kidsOps As New KidsOpsService("http://127.0.0.1:8731/", IO.Path.Combine(dataFolder, "uploads"))
            kidsOps.Start()
            Console.WriteLine("kidsOps stand-in on http://127.0.0.1:8731/")
        End If
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
