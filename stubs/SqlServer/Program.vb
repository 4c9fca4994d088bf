' SQL Server stand-in (not SQL Server): starts TdsServer on loopback.
' Usage: SqlServer [port (default 1433)] [data file (default SALES.db in the working directory)]
Module Program

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        Dim dataFile As String = If(args.Length > 1, args(1), "SALES.db")
        Dim server As New TdsServer(port, dataFile)
        server.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", data file " & Path.GetFullPath(dataFile))
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
