Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports Fedx.AWBGenerationCommonFedx
Imports StandIn
Imports Xunit

' The settings are shared by the whole process, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the carrier stand-in once for the test run and points the library's settings at it.
''' </summary>
Friend Module Carrier
    Private server As CarrierStandIn
    Private port As Integer

    ''' <summary>
    ''' Binding to port 0 lets the operating system choose an unused loopback port. The listener is
    ''' stopped before returning, so nothing is listening on the number it gives back.
    ''' </summary>
    Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim free As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return free
    End Function

    Function StandIn() As CarrierStandIn
        ' The server is created and started only on the first call; later calls reuse the same
        ' server and port.
        If server Is Nothing Then
            port = FreePort()
            server = New CarrierStandIn(port)
            server.Start()
        End If
        ' Both URLs are rewritten on every call, not just at start-up, because a test can point
        ' the ship URL at an empty port. The next StandIn call undoes that.
        Global.Fedx.My.MySettings.Default("Fedx_GenerateAWBNo_ShipService") = "http://localhost:" & port & "/ship"
        Global.Fedx.My.MySettings.Default("Fedx_TrackAWBNo_TrackService") = "http://localhost:" & port & "/track"
        Return server
    End Function

    ''' <summary>
    ''' A complete shipment record whose labels go to a new folder.
    ''' </summary>
    Function NewShipment(ByVal pieces As Integer) As AWBGenerationCommon
        ' Each call gets its own FilePath folder, named by a new GUID without hyphens, so label
        ' files from earlier tests never collide with this one. The piece count is stored as a
        ' string.
        Return New AWBGenerationCommon With {
            .TestKey = "key", .TestPassword = "password", .AccountNumber = "510087020", .MeterNumber = "118785166",
            .PayorCountryCode = "IN", .DeliveryNoteId = "DN-7", .ShipTimestamp = New Date(2026, 12, 15, 10, 0, 0),
            .NumberOfPieces = pieces.ToString(), .ItemWeight = 10D, .CustomValueAmount = 90D, .CustomValueCurrency = "USD",
            .SenderPersonName = "Asha Rao", .SenderCompanyName = "Rao Tyres", .SenderStreetLines = "14 Andheri Road",
            .SenderCity = "Mumbai", .SenderPostalCode = "400093", .SenderCountryCode = "IN",
            .RecipientPersonName = "John Smith", .RecipientStreetLines = "200 Park Avenue", .RecipientCity = "New York",
            .RecipientStateOrProvinceCode = "NY", .RecipientPostalCode = "10166", .RecipientCountryCode = "US",
            .CustomerReferenceNo = "INV/7", .CustomsClearanceCustomerReferenceNo = "DN-7",
            .FilePath = Path.Combine(Path.GetTempPath(), "fedx-tests", Guid.NewGuid().ToString("N"))}
    End Function

    ''' <summary>
    ''' The path is FilePath, then FEDEX, then the customs reference, then a fixed invoice prefix.
    ''' For example, number 123 with suffix "CR" gives FEDEX\DN-7\INV(INV-7)AWB(123)CR.txt.
    ''' </summary>
    Function LabelFile(ByVal shipment As AWBGenerationCommon, ByVal number As String, Optional ByVal suffix As String = "") As String
        Return Path.Combine(shipment.FilePath, "FEDEX", shipment.CustomsClearanceCustomerReferenceNo, "INV(INV-7)AWB(" & number & ")" & suffix & ".txt")
    End Function
End Module
