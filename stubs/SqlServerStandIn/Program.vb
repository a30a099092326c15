' Stand-in for SQL Server: started with `dotnet run --project stubs/SqlServerStandIn`, it serves the WIC
' database on localhost:1433 from SQLite until it is stopped.
Module Program
    Sub Main()
        StandIn.Start(StandIn.DefaultPort)
        Console.WriteLine("SQL Server stand-in (SQLite) listening on localhost:{0}; Ctrl+C stops it.", StandIn.DefaultPort)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
