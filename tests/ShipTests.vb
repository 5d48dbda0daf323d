Imports System.IO
Imports Fedx.AWBGenerationCommonFedx
Imports Fedx.GenerateAWBNo
Imports Xunit

Public Class ShipTests

    ''' <summary>
    ''' FedxShip fills the result fields in place and the same object is returned, so tests that
    ''' build the shipment beforehand can ignore the return value. Printing is off unless a test
    ''' asks for it.
    ''' </summary>
    Private Shared Function Ship(ByVal shipment As AWBGenerationCommon, Optional ByVal printLabel As Boolean = False) As AWBGenerationCommon
        Dim generator As New Fedx.FedxAWBGeneration With {.PrintLabel = printLabel}
        generator.FedxShip(shipment)
        Return shipment
    End Function

    Private Shared Function Requests(ByVal shipment As AWBGenerationCommon) As List(Of RequestedShipment)
        Return StandIn().Shipments(shipment.AWBNo).Pieces.Select(Function(piece) piece.Request.RequestedShipment).ToList()
    End Function

    ''' <summary>
    ''' Checks that the saved label holds a single block: it has these fixed opening and closing
    ''' lines, names the tracking number, and contains no DOC TAB section.
    ''' </summary>
    Private Shared Sub AssertTrimmedLabel(ByVal file As String, ByVal number As String)
        Dim label As String = System.IO.File.ReadAllText(file)
        Assert.StartsWith(vbCrLf & "N" & vbCrLf & "q812", label)
        Assert.EndsWith("P1" & vbCrLf & vbCrLf & "N" & vbCrLf, label)
        Assert.Contains("TRK# " & number, label)
        Assert.DoesNotContain("DOC TAB", label)
    End Sub

    <Fact>
    Public Sub FedxShip_WithNothingListening_ReportsTheFailureAndLeavesAWBNoBlank()
        ' StandIn is not called here, so the connection fails. The failure must come back as a
        ' non-empty ErrorMsg with a blank AWBNo, not as an exception escaping FedxShip.
        Global.Fedx.My.MySettings.Default("Fedx_GenerateAWBNo_ShipService") = "http://localhost:" & FreePort() & "/ship"
        Dim shipment As AWBGenerationCommon = Ship(NewShipment(1))

        Assert.NotEqual("", shipment.ErrorMsg)
        Assert.Equal("", shipment.AWBNo)
    End Sub

    <Fact>
    Public Sub OnePiece_GetsANumberAndSavesTheFirstLabelBlock()
        StandIn()
        Dim shipment As AWBGenerationCommon = Ship(NewShipment(1))

        Assert.Equal("", shipment.ErrorMsg)
        ' AllAWBNo ends with a comma even when there is only one piece.
        Assert.Equal(shipment.AWBNo & ",", shipment.AllAWBNo)
        Assert.Single(Requests(shipment))
        AssertTrimmedLabel(LabelFile(shipment, shipment.AWBNo), shipment.AWBNo)
    End Sub

    <Fact>
    Public Sub SeveralPieces_FollowTheMasterWithSequenceNumbers()
        StandIn()
        Dim shipment As AWBGenerationCommon = Ship(NewShipment(3))

        Dim pieces = StandIn().Shipments(shipment.AWBNo).Pieces
        ' Pieces carry sequence numbers 1 to n. Only the first request has no master tracking id;
        ' every later request names the first piece's number as its master.
        Assert.Equal({"1", "2", "3"}, pieces.Select(Function(p) p.Request.RequestedShipment.RequestedPackageLineItems(0).SequenceNumber))
        Assert.Null(pieces(0).Request.RequestedShipment.MasterTrackingId)
        Assert.All(pieces.Skip(1), Sub(p) Assert.Equal(shipment.AWBNo, p.Request.RequestedShipment.MasterTrackingId.TrackingNumber))
        Assert.Equal(shipment.AWBNo, pieces(0).TrackingNumber)
        ' AllAWBNo lists the pieces in reverse order, each followed by a comma. For pieces A, B
        ' and C recorded in that order, it reads "C,B,A,".
        Assert.Equal(pieces(2).TrackingNumber & "," & pieces(1).TrackingNumber & "," & pieces(0).TrackingNumber & ",", shipment.AllAWBNo)
        Assert.All(pieces, Sub(p) AssertTrimmedLabel(LabelFile(shipment, p.TrackingNumber), p.TrackingNumber))
    End Sub

    <Fact>
    Public Sub CodPiece_SavesTheReturnLabelBesideTheLabel()
        StandIn()
        Dim shipment As AWBGenerationCommon = NewShipment(1)
        ' A COD booking also writes a return label beside the main label, with the suffix "CR".
        ' Its text shows the customs amount and currency and the remittance name.
        shipment.isCodShipment = True
        shipment.CODRemittName = "Rao Tyres"
        Ship(shipment)

        Assert.Equal("", shipment.ErrorMsg)
        Assert.True(File.Exists(LabelFile(shipment, shipment.AWBNo)))
        Dim returnLabel As String = File.ReadAllText(LabelFile(shipment, shipment.AWBNo, "CR"))
        Assert.Contains("COD 90 USD", returnLabel)
        Assert.Contains("REMIT TO Rao Tyres", returnLabel)
    End Sub

    <Fact>
    Public Sub RefusedRequest_ReportsTheNotificationAndWritesNoLabel()
        StandIn()
        Dim shipment As AWBGenerationCommon = NewShipment(2)
        shipment.RecipientCity = ""
        Ship(shipment)

        Assert.Equal("Recipient city is required." & vbCrLf, shipment.ErrorMsg)
        Assert.Equal("", shipment.AWBNo)
        Assert.False(Directory.Exists(Path.Combine(shipment.FilePath, "FEDEX")))
    End Sub

    <Fact>
    Public Sub PrintLabel_WithNoPrinterOrScreen_SavesTheTrimmedLabelAndReportsTheFailure()
        StandIn()
        ' Even though the print attempt fails and is reported, the trimmed label must still be on
        ' disk.
        Dim shipment As AWBGenerationCommon = Ship(NewShipment(1), printLabel:=True)

        Assert.NotEqual("", shipment.ErrorMsg)
        AssertTrimmedLabel(LabelFile(shipment, shipment.AWBNo), shipment.AWBNo)
    End Sub

    <Fact>
    Public Sub StreetLines_OverThirtyFiveCharacters_AreSplitInTwoWithoutCommas()
        StandIn()
        Dim shipment As AWBGenerationCommon = NewShipment(1)
        ' The split is made at 35 characters of the original text, and the commas are removed
        ' afterwards. Here the first 35 characters, "Plot 14, Marol Industrial Estate, A", become
        ' "Plot 14 Marol Industrial Estate A". The 16-character recipient line stays whole but
        ' also loses its comma.
        shipment.SenderStreetLines = "Plot 14, Marol Industrial Estate, Andheri East, Mumbai"
        shipment.RecipientStreetLines = "200, Park Avenue"
        Ship(shipment)

        Dim request As RequestedShipment = Requests(shipment)(0)
        Assert.Equal({"Plot 14 Marol Industrial Estate A", "ndheri East Mumbai"}, request.Shipper.Address.StreetLines)
        Assert.Equal({"200 Park Avenue"}, request.Recipient.Address.StreetLines)
    End Sub

    <Fact>
    Public Sub Commodities_FirstRequestCarriesOneAndFollowUpsTheRest()
        StandIn()
        Dim shipment As AWBGenerationCommon = Ship(NewShipment(3))

        ' With 3 pieces, the first request carries one commodity and each follow-up carries two.
        ' In every commodity the weight is 10 divided by 3 pieces to five decimals, 3.33333; the
        ' quantity is the piece count; and the customs value is the full 90.
        Dim commodities = Requests(shipment).Select(Function(r) r.CustomsClearanceDetail.Commodities).ToList()
        Assert.Equal({1, 2, 2}, commodities.Select(Function(c) c.Length))
        Assert.All(commodities.SelectMany(Function(c) c), Sub(c)
                                                                Assert.Equal(3.33333D, c.Weight.Value)
                                                                Assert.Equal(3D, c.Quantity)
                                                                Assert.Equal(90D, c.CustomsValue.Amount)
                                                            End Sub)
    End Sub
End Class
