Imports System.IO
Imports Fedx.AWBGenerationCommonFedx
Imports Fedx.TrackAWBNo

' Books a two-piece shipment through FedxShip at the address that App.config gives, then prints
' what FedxShip wrote back, the label files it saved and the tracked status of the master AWB.
Module Program
    ''' <summary>
    ''' Runs the booking first because every later step reads what FedxShip wrote into the shipment
    ''' object, and tracking needs its AWBNo.
    ''' </summary>
    Sub Main()
        ' NumberOfPieces is a string, "2", while ItemWeight and CustomValueAmount are Decimal
        ' literals; FilePath points at a labels folder under the program's base directory.
        Dim shipment As New AWBGenerationCommon With {
            .TestKey = "key", .TestPassword = "password", .AccountNumber = "510087020", .MeterNumber = "118785166",
            .PayorCountryCode = "IN", .DeliveryNoteId = "DN-1001", .ShipTimestamp = Date.Now,
            .NumberOfPieces = "2", .ItemWeight = 12.5D, .CustomValueAmount = 250D, .CustomValueCurrency = "USD",
            .SenderPersonName = "Asha Rao", .SenderCompanyName = "Rao Tyres", .SenderPhoneNumber = "9820000000",
            .SenderStreetLines = "14, Industrial Estate Road, Andheri East", .SenderCity = "Mumbai",
            .SenderStateOrProvinceCode = "MH", .SenderPostalCode = "400093", .SenderCountryCode = "IN", .SenderCountryName = "India",
            .RecipientPersonName = "John Smith", .RecipientCompanyName = "Smith Motors", .RecipientPhoneNumber = "2125550100",
            .RecipientStreetLines = "200 Park Avenue", .RecipientCity = "New York", .RecipientStateOrProvinceCode = "NY",
            .RecipientPostalCode = "10166", .RecipientCountryCode = "US", .RecipientCountryName = "United States",
            .CustomerReferenceNo = "INV/2026/17", .CustomsClearanceCustomerReferenceNo = "DN-1001",
            .FilePath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "labels")}

        Dim generator As New Fedx.FedxAWBGeneration()
        ' Results are read back from the shipment object, not from this call, so the lines below
        ' must come after it.
        generator.FedxShip(shipment)

        Console.WriteLine("AWBNo:    " & shipment.AWBNo)
        Console.WriteLine("AllAWBNo: " & shipment.AllAWBNo)
        Console.WriteLine("ErrorMsg: " & shipment.ErrorMsg)
        ' With the values above this is <base>\labels\FEDEX\DN-1001, keyed by
        ' CustomsClearanceCustomerReferenceNo; the Exists check stops GetFiles from throwing
        ' DirectoryNotFoundException when no folder was made.
        Dim folder As String = Path.Combine(shipment.FilePath, "FEDEX", shipment.CustomsClearanceCustomerReferenceNo)
        If Directory.Exists(folder) Then
            For Each label As String In Directory.GetFiles(folder)
                Console.WriteLine("Label:    " & label)
            Next
        End If
        ' AWBNo keeps its starting "" when no number was set, and a track request needs a number,
        ' so Main ends here.
        If shipment.AWBNo = "" Then Return

        Dim tracker As New TrackService()
        ' Reuses the booking's key, password, account and meter number; only the master AWBNo is
        ' tracked, not AllAWBNo.
        Dim reply As TrackReply = tracker.track(New TrackRequest With {
            .WebAuthenticationDetail = New WebAuthenticationDetail With {.UserCredential = New WebAuthenticationCredential With {.Key = shipment.TestKey, .Password = shipment.TestPassword}},
            .ClientDetail = New ClientDetail With {.AccountNumber = shipment.AccountNumber, .MeterNumber = shipment.MeterNumber},
            .Version = New VersionId(),
            .SelectionDetails = {New TrackSelectionDetail With {.PackageIdentifier = New TrackPackageIdentifier With {.Type = TrackIdentifierType.TRACKING_NUMBER_OR_DOORTAG, .Value = shipment.AWBNo}}}})
        ' Takes the first track detail of the first completed detail; both arrays must hold at
        ' least one entry, or the index throws.
        Dim detail As TrackDetail = reply.CompletedTrackDetails(0).TrackDetails(0)
        ' Prints the notification message when the detail has no StatusDetail, otherwise the
        ' status code and description joined by a space.
        Console.WriteLine("Status:   " & If(detail.StatusDetail Is Nothing, detail.Notification.Message, detail.StatusDetail.Code & " " & detail.StatusDetail.Description))
    End Sub
End Module
