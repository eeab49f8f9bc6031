' Starts the database stand-in: FirebaseServer.exe PORT [DATAFILE]; the data file defaults to the
' data.json beside the program.
Imports System.IO
Imports System.Threading

Module Program
    Sub Main(args As String())
        Dim dataFile = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.json"))
        Dim server As New DatabaseServer(CInt(args(0)), dataFile)
        server.Start()
        Console.WriteLine("Database stand-in on http://127.0.0.1:" & args(0) & "/")
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
