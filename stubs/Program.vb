' Start of the SQL Server stand-in (see TdsServer.vb): serves the seed data of seed.xml on
' 127.0.0.1, at the port given as the first argument.
Module Program

    Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 14330)
        Dim server As New TdsServer(port, New StoredProcedures(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.xml")))
        server.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & port)
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
