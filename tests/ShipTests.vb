Imports System.Net
Imports System.Net.Sockets
Imports Fedx.AWBGenerationCommonFedx
Imports Xunit

Public Class ShipTests

    Private Shared Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    <Fact>
    Public Sub FedxShip_WithNothingListening_ReportsTheFailureAndLeavesAWBNoBlank()
        Global.Fedx.My.MySettings.Default("Fedx_GenerateAWBNo_ShipService") = "http://localhost:" & FreePort() & "/ship"
        Dim shipment As New AWBGenerationCommon With {.NumberOfPieces = "1", .ItemWeight = 2D}
        Dim generator As New FedxAWBGeneration()

        generator.FedxShip(shipment)

        Assert.NotEqual("", shipment.ErrorMsg)
        Assert.Equal("", shipment.AWBNo)
    End Sub
End Class
