' The start of the service. IIS hosted Mas500Service.svc and can't be had here, so this program
' does its part: it opens a ServiceHost for Mas500Service with the endpoint and base address of
' App.config, as a Web.config would give them, and serves until it is stopped.
Module Program

    Sub Main()
        Dim host As New ServiceHost(GetType(Mas500Service))
        host.Open()
        Console.WriteLine("Mas500Service listening at " & host.BaseAddresses(0).ToString())
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
