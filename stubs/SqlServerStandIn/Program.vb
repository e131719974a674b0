' Stand-in for SQL Server, for tests: starts the listener by hand.
Imports System.IO
Imports System.Threading

''' <summary>
''' dotnet run --project stubs/SqlServerStandIn -- [port] [schema file]
''' Listens on 127.0.0.1 at the port (1433 when none is given) with the tables of the schema file
''' (AcTikTokProductImage.sql beside the program when none is given), until the process is stopped.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        Dim schemaFile = If(args.Length > 1, args(1), Path.Combine(AppContext.BaseDirectory, "AcTikTokProductImage.sql"))
        Using server As New StandInServer(schemaFile, port)
            server.Start()
            Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1,{server.Port} (tables of {schemaFile}); stop it with Ctrl+C.")
            Thread.Sleep(Timeout.Infinite)
        End Using
    End Sub
End Module
