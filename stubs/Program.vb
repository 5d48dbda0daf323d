' Stand-in for the carrier's Ship v17 and Track v10 SOAP services, which can't be reached from
' here. Start it with the port to listen on: StandIn.exe 8417
Module Program
    Sub Main(args As String())
        Dim server As New CarrierStandIn(CInt(args(0)))
        server.Start()
        Console.WriteLine("Carrier stand-in listening on http://localhost:" & args(0) & "/")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
