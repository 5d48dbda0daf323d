Imports System.IO
Imports Fedx.AWBGenerationCommonFedx

' Books a two-piece shipment through FedxShip at the address that App.config gives, then prints
' what FedxShip wrote back and the label files it saved.
Module Program
    Sub Main()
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
        generator.FedxShip(shipment)

        Console.WriteLine("AWBNo:    " & shipment.AWBNo)
        Console.WriteLine("AllAWBNo: " & shipment.AllAWBNo)
        Console.WriteLine("ErrorMsg: " & shipment.ErrorMsg)
        Dim folder As String = Path.Combine(shipment.FilePath, "FEDEX", shipment.CustomsClearanceCustomerReferenceNo)
        If Directory.Exists(folder) Then
            For Each label As String In Directory.GetFiles(folder)
                Console.WriteLine("Label:    " & label)
            Next
        End If
    End Sub
End Module
