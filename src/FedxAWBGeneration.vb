' Books a FedEx shipment through the ShipService web service, one request per piece, and saves
' each returned EPL2 label, optionally printing it. FedxShip keeps the caller's
' AWBGenerationCommon in objFedx_local, which every request builder and reply handler reads. It
' sends a ProcessShipmentRequest for the first piece and then one more for each further piece.
' CreateShipmentRequest assembles each request by calling the Set* helpers in a fixed order. The
' tracking number from the first reply is stored in AWBNo, and once it is set, later requests
' become child pieces with a master tracking id and a sequence number taken from Sno. Service
' notifications and exceptions are reported through ErrorMsg instead of being raised to the
' caller.
Imports Fedx.GenerateAWBNo
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Printing

Public Class FedxAWBGeneration

    ''' <summary>
    ''' Request state shared by every Set* helper and by the reply handlers. FedxShip replaces it
    ''' with the caller's object before building anything, and ShowTrackingDetails writes AWBNo and
    ''' AllAWBNo back into it.
    ''' </summary>
    Dim objFedx_local As New Fedx.AWBGenerationCommonFedx.AWBGenerationCommon


    ''' <summary>
    ''' When True, street lines are sent as one unaltered string. FedxShip sets it False and this
    ''' class never sets it back to True, so from then on SetSender, SetRecipient and
    ''' SetFinancialInstitionContactAndAddress strip commas and split the street at 35 characters.
    ''' </summary>
    Dim SingleAddress As Boolean = True
    ''' <summary>
    ''' Sequence number of the piece being requested in FedxShip's loop: 2 for the second piece, 3
    ''' for the third and so on. SetPackageLineItems reads it only when AWBNo is set.
    ''' </summary>
    Dim Sno As Long = 0
    ''' <summary>
    ''' When False, SaveLabel still writes and trims the label file but stops before printing.
    ''' </summary>
    Public Property PrintLabel As Boolean

#Region "Fedx Functions"
    ''' <summary>
    ''' Runs the whole booking and returns normally even on failure. The caller reads the outcome
    ''' from objfedx.ErrorMsg, which stays empty when nothing failed, and from AWBNo and AllAWBNo.
    ''' </summary>
    Public Sub FedxShip(ByRef objfedx As Fedx.AWBGenerationCommonFedx.AWBGenerationCommon)
        Try
            objFedx_local = objfedx
            ' Cleared so that the messages gathered below belong to this call only. Each message
            ' is prepended, so the newest comes first.
            objFedx_local.ErrorMsg = ""

            SingleAddress = False

            ' First piece. If AWBNo is still blank here, this request carries no master tracking
            ' id and has sequence number 1, and its reply supplies the master number for the rest.
            Dim fedExPreparedRequest As ProcessShipmentRequest = CreateShipmentRequest()

            'Initialize the service.
            Dim service As New ShipService()

            '' '' Call the processShipment web service passing in a 
            '' ''ProcessShipmentRequest representing the shipment to process.

            Dim reply As ProcessShipmentReply = service.processShipment(fedExPreparedRequest)

            ' Any severity other than ERROR or FAILURE counts as success. A failed first piece
            ' skips the loop, so no further pieces are booked.
            If (reply.HighestSeverity <> NotificationSeverityType.ERROR) And (reply.HighestSeverity <> NotificationSeverityType.FAILURE) Then
                ' Records the tracking number in AWBNo, which the following requests then use to
                ' attach themselves to this master shipment.
                ShowShipmentReply(reply, objFedx_local.isCodShipment)
                ' Runs NumberOfPieces - 1 times, once per additional piece, and not at all for a
                ' single piece. For 3 pieces x goes 0 then 1, so Sno becomes 2 then 3.
                For x As Long = 0 To objfedx.NumberOfPieces - 2
                    Sno = x + 2

                    ' Rebuilt for every piece so that SequenceNumber and the commodity list follow
                    ' the current Sno and the AWBNo now set.
                    Dim fedExPreparedRequest1 As ProcessShipmentRequest = CreateShipmentRequest()

                    '' '' Call the processShipment web service passing in a 
                    '' ''ProcessShipmentRequest representing the shipment to process.

                    Dim reply1 As ProcessShipmentReply = service.processShipment(fedExPreparedRequest1)


                    ' A failed piece adds its messages to ErrorMsg but does not stop the loop, so
                    ' later pieces are still requested.
                    If (reply1.HighestSeverity <> NotificationSeverityType.ERROR) And (reply1.HighestSeverity <> NotificationSeverityType.FAILURE) Then
                        ShowShipmentReply(reply1, objFedx_local.isCodShipment)
                    Else
                        Dim notification As Fedx.GenerateAWBNo.Notification
                        For Each notification In reply1.Notifications
                            objFedx_local.ErrorMsg = notification.Message + vbCrLf + objFedx_local.ErrorMsg
                        Next
                    End If
                Next

            Else
                For Each notification As Fedx.GenerateAWBNo.Notification In reply.Notifications
                    objFedx_local.ErrorMsg = notification.Message + vbCrLf + objFedx_local.ErrorMsg
                Next
            End If
            ' Hands the gathered messages back on the caller's object.
            objfedx.ErrorMsg = objFedx_local.ErrorMsg

        Catch ex As Exception
            ' Any exception, whether from building a request, reading a reply or writing a label
            ' file, replaces ErrorMsg with its own message alone, so messages gathered before it
            ' are dropped.
            objfedx.ErrorMsg = ex.Message
        End Try


    End Sub

    ''' <summary>
    ''' Builds one request from the current objFedx_local, AWBNo and Sno. FedxShip calls it once per
    ''' piece.
    ''' </summary>
    Function CreateShipmentRequest() As ProcessShipmentRequest
        Dim request As New ProcessShipmentRequest()

        request.WebAuthenticationDetail = SetWebAuthenticationDetail()


        request.ClientDetail = New ClientDetail()
        request.ClientDetail.AccountNumber = objFedx_local.AccountNumber
        request.ClientDetail.MeterNumber = objFedx_local.MeterNumber


        request.TransactionDetail = New TransactionDetail()
        ' The delivery note id is the transaction id on every piece's request.
        request.TransactionDetail.CustomerTransactionId = objFedx_local.DeliveryNoteId

        request.Version = New VersionId()

        ' Must run before the other Set* calls, because it creates the RequestedShipment that they
        ' all dereference. Calling any of them first throws a NullReferenceException.
        SetShipmentDetails(request)

        SetSender(request)

        SetRecipient(request)

        SetPayment(request)

        SetShipmentSpecialServicesRequested(request)

        SetLabelDetails(request)

        ' Also fills the commodity list through SetCommodityDetails.
        SetCustomsClearanceDetails(request)

        ' Adds a single package line item, so each request books one piece.
        SetPackageLineItems(request)

        Return request
    End Function

    ''' <summary>
    ''' The credentials come from TestKey and TestPassword on the shared object.
    ''' </summary>
    Function SetWebAuthenticationDetail() As WebAuthenticationDetail
        Dim wad As New WebAuthenticationDetail()

        wad.UserCredential = New WebAuthenticationCredential()

        wad.UserCredential.Key = objFedx_local.TestKey
        wad.UserCredential.Password = objFedx_local.TestPassword

        Return wad
    End Function

    Sub SetShipmentDetails(ByRef request As ProcessShipmentRequest)
        request.RequestedShipment = New RequestedShipment()

        request.RequestedShipment.ShipTimestamp = objFedx_local.ShipTimestamp
        request.RequestedShipment.DropoffType = DropoffType.REGULAR_PICKUP
        request.RequestedShipment.ServiceType = ServiceType.FEDEX_EXPRESS_SAVER
        request.RequestedShipment.PackagingType = PackagingType.YOUR_PACKAGING

        ' PackageCount is the full piece count on every request, although each request carries
        ' only one line item.
        request.RequestedShipment.PackageCount = objFedx_local.NumberOfPieces


        request.RequestedShipment.TotalWeight = New Weight()

        ' The total weight is ItemWeight, the same value SetPackageLineItems sends for the single
        ' piece.
        request.RequestedShipment.TotalWeight.Value = objFedx_local.ItemWeight
        request.RequestedShipment.TotalWeight.Units = WeightUnits.KG
        ' Set only once a master number exists. That number is blank for the first piece of a new
        ' shipment and is filled by ShowTrackingDetails after the first reply, unless the caller
        ' supplied it.
        If objFedx_local.AWBNo <> "" Then
            request.RequestedShipment.MasterTrackingId = New TrackingId()
            request.RequestedShipment.MasterTrackingId.TrackingNumber = objFedx_local.AWBNo
            request.RequestedShipment.MasterTrackingId.TrackingIdType = TrackingIdType.EXPRESS
        End If

    End Sub

    Sub SetSender(ByRef request As ProcessShipmentRequest)
        request.RequestedShipment.Shipper = New Party()

        request.RequestedShipment.Shipper.Contact = New Contact()
        request.RequestedShipment.Shipper.Contact.PersonName = objFedx_local.SenderPersonName
        request.RequestedShipment.Shipper.Contact.CompanyName = objFedx_local.SenderCompanyName
        request.RequestedShipment.Shipper.Contact.PhoneNumber = objFedx_local.SenderPhoneNumber

        request.RequestedShipment.Shipper.Address = New Fedx.GenerateAWBNo.Address()

        If SingleAddress Then
            request.RequestedShipment.Shipper.Address.StreetLines = New String() {objFedx_local.SenderStreetLines}
        Else
            ' The 35-character test is made before commas are removed, so the line sent may be
            ' shorter. A null SenderStreetLines throws here, and FedxShip's handler catches it.
            If objFedx_local.SenderStreetLines.Length <= 35 Then
                request.RequestedShipment.Shipper.Address.StreetLines = New String() {objFedx_local.SenderStreetLines.Replace(",", "").Trim}
            Else
                ' Longer text is cut at character 35 into two lines, each with commas removed and
                ' trimmed, and the second line holds all the rest. A 50-character street gives
                ' lines of characters 1–35 and 36–50, while a 90-character street gives a
                ' 55-character second line.
                request.RequestedShipment.Shipper.Address.StreetLines = New String() {objFedx_local.SenderStreetLines.Substring(0, 35).Replace(",", "").Trim, objFedx_local.SenderStreetLines.Substring(35).Replace(",", "").Trim}
            End If
        End If
        request.RequestedShipment.Shipper.Address.City = objFedx_local.SenderCity
        request.RequestedShipment.Shipper.Address.StateOrProvinceCode = objFedx_local.SenderStateOrProvinceCode
        request.RequestedShipment.Shipper.Address.PostalCode = objFedx_local.SenderPostalCode
        request.RequestedShipment.Shipper.Address.CountryCode = objFedx_local.SenderCountryCode
        request.RequestedShipment.Shipper.Address.CountryName = objFedx_local.SenderCountryName


    End Sub

    Sub SetRecipient(ByRef request As ProcessShipmentRequest)

        request.RequestedShipment.Recipient = New Party()
        request.RequestedShipment.Recipient.Contact = New Contact()
        request.RequestedShipment.Recipient.Contact.PersonName = objFedx_local.RecipientPersonName
        request.RequestedShipment.Recipient.Contact.CompanyName = objFedx_local.RecipientCompanyName
        request.RequestedShipment.Recipient.Contact.PhoneNumber = objFedx_local.RecipientPhoneNumber

        request.RequestedShipment.Recipient.Address = New Fedx.GenerateAWBNo.Address()

        If SingleAddress Then
            request.RequestedShipment.Recipient.Address.StreetLines = New String() {objFedx_local.RecipientStreetLines}
        Else

            ' Same 35-character split and comma removal as SetSender, applied to
            ' RecipientStreetLines.
            If objFedx_local.RecipientStreetLines.Length <= 35 Then
                request.RequestedShipment.Recipient.Address.StreetLines = New String() {objFedx_local.RecipientStreetLines.Replace(",", "").Trim}
            Else
                request.RequestedShipment.Recipient.Address.StreetLines = New String() {objFedx_local.RecipientStreetLines.Substring(0, 35).Replace(",", "").Trim, objFedx_local.RecipientStreetLines.Substring(35).Replace(",", "").Trim}
            End If
        End If

        request.RequestedShipment.Recipient.Address.City = objFedx_local.RecipientCity
        request.RequestedShipment.Recipient.Address.StateOrProvinceCode = objFedx_local.RecipientStateOrProvinceCode
        request.RequestedShipment.Recipient.Address.PostalCode = objFedx_local.RecipientPostalCode
        request.RequestedShipment.Recipient.Address.CountryCode = objFedx_local.RecipientCountryCode
        request.RequestedShipment.Recipient.Address.CountryName = objFedx_local.RecipientCountryName
        ' Residential is emitted only when ResidentialSpecified is True, following the
        ' XmlSerializer Specified pattern.
        request.RequestedShipment.Recipient.Address.Residential = objFedx_local.RecipientResidential
        request.RequestedShipment.Recipient.Address.ResidentialSpecified = objFedx_local.RecipientResidentialSpecified


    End Sub

    Sub SetPayment(ByRef request As ProcessShipmentRequest)

        request.RequestedShipment.ShippingChargesPayment = New Payment()

        ' Shipping charges are billed to the sender's own account number, with PayorCountryCode as
        ' the payor's country.
        request.RequestedShipment.ShippingChargesPayment.PaymentType = PaymentType.SENDER

        request.RequestedShipment.ShippingChargesPayment.Payor = New Payor()
        request.RequestedShipment.ShippingChargesPayment.Payor.ResponsibleParty = New Party()
        request.RequestedShipment.ShippingChargesPayment.Payor.ResponsibleParty.AccountNumber = objFedx_local.AccountNumber
        request.RequestedShipment.ShippingChargesPayment.Payor.ResponsibleParty.Contact = New Contact()
        request.RequestedShipment.ShippingChargesPayment.Payor.ResponsibleParty.Contact.CompanyName = ""

        request.RequestedShipment.ShippingChargesPayment.Payor.ResponsibleParty.Address = New Fedx.GenerateAWBNo.Address()
        request.RequestedShipment.ShippingChargesPayment.Payor.ResponsibleParty.Address.CountryCode = objFedx_local.PayorCountryCode


    End Sub

    ''' <summary>
    ''' Adds the COD special service only for COD shipments. Otherwise SpecialServicesRequested
    ''' stays unset.
    ''' </summary>
    Sub SetShipmentSpecialServicesRequested(ByRef request As ProcessShipmentRequest)
        ' Enable COD as a Special Service

        If objFedx_local.isCodShipment = True Then
            request.RequestedShipment.SpecialServicesRequested = New ShipmentSpecialServicesRequested()

            request.RequestedShipment.SpecialServicesRequested.SpecialServiceTypes = New ShipmentSpecialServiceType() {ShipmentSpecialServiceType.COD}

            request.RequestedShipment.SpecialServicesRequested.CodDetail = New CodDetail()

            request.RequestedShipment.SpecialServicesRequested.CodDetail.CodCollectionAmount = New Money()
            ' The amount to collect is the customs value, with the same amount and currency.
            request.RequestedShipment.SpecialServicesRequested.CodDetail.CodCollectionAmount.Currency = objFedx_local.CustomValueCurrency
            request.RequestedShipment.SpecialServicesRequested.CodDetail.CodCollectionAmount.Amount = objFedx_local.CustomValueAmount
            If objFedx_local.isCodShipment Then
                request.RequestedShipment.SpecialServicesRequested.CodDetail.CollectionType = CodCollectionType.CASH
            Else
                request.RequestedShipment.SpecialServicesRequested.CodDetail.CollectionType = CodCollectionType.GUARANTEED_FUNDS
            End If

            ' The remittance institution is given the sender's contact and address.
            With request.RequestedShipment.SpecialServicesRequested
                SetFinancialInstitionContactAndAddress(.CodDetail)
            End With

            request.RequestedShipment.SpecialServicesRequested.CodDetail.RemitToName = objFedx_local.CODRemittName
        End If


    End Sub

    ''' <summary>
    ''' Fills the financial-institution block with the sender's contact and address, using the same
    ''' SingleAddress rule and 35-character street split as SetSender.
    ''' </summary>
    Sub SetFinancialInstitionContactAndAddress(ByRef CodDetail As Fedx.GenerateAWBNo.CodDetail)
        CodDetail.FinancialInstitutionContactAndAddress = New ContactAndAddress()

        CodDetail.FinancialInstitutionContactAndAddress.Contact = New Contact()
        CodDetail.FinancialInstitutionContactAndAddress.Contact.PersonName = objFedx_local.SenderPersonName
        CodDetail.FinancialInstitutionContactAndAddress.Contact.CompanyName = objFedx_local.SenderCompanyName
        CodDetail.FinancialInstitutionContactAndAddress.Contact.PhoneNumber = objFedx_local.SenderPhoneNumber

        CodDetail.FinancialInstitutionContactAndAddress.Address = New Fedx.GenerateAWBNo.Address()

        If SingleAddress Then
            CodDetail.FinancialInstitutionContactAndAddress.Address.StreetLines = New String() {objFedx_local.SenderStreetLines}
        Else

            If objFedx_local.SenderStreetLines.Length <= 35 Then
                CodDetail.FinancialInstitutionContactAndAddress.Address.StreetLines = New String() {objFedx_local.SenderStreetLines.Replace(",", "").Trim}
            Else
                CodDetail.FinancialInstitutionContactAndAddress.Address.StreetLines = New String() {objFedx_local.SenderStreetLines.Substring(0, 35).Replace(",", "").Trim, objFedx_local.SenderStreetLines.Substring(35).Replace(",", "").Trim}
            End If
        End If
        CodDetail.FinancialInstitutionContactAndAddress.Address.City = objFedx_local.SenderCity
        CodDetail.FinancialInstitutionContactAndAddress.Address.StateOrProvinceCode = objFedx_local.SenderStateOrProvinceCode
        CodDetail.FinancialInstitutionContactAndAddress.Address.PostalCode = objFedx_local.SenderPostalCode
        CodDetail.FinancialInstitutionContactAndAddress.Address.CountryCode = objFedx_local.SenderCountryCode
        CodDetail.FinancialInstitutionContactAndAddress.Address.CountryName = objFedx_local.SenderCountryName
    End Sub

    Sub SetLabelDetails(ByRef request As ProcessShipmentRequest)
        request.RequestedShipment.LabelSpecification = New LabelSpecification()

        ' EPL2 is the printer text format that SaveLabel later splits on CRLF followed by "N" and
        ' copies to the printer.
        request.RequestedShipment.LabelSpecification.ImageType = ShippingDocumentImageType.EPL2

        ' The Specified flags make XmlSerializer emit these enum values. Without them ImageType
        ' and LabelStockType would be left out of the request.
        request.RequestedShipment.LabelSpecification.ImageTypeSpecified = True

        request.RequestedShipment.LabelSpecification.LabelFormatType = LabelFormatType.COMMON2D

        request.RequestedShipment.LabelSpecification.LabelStockType = LabelStockType.STOCK_4X675_LEADING_DOC_TAB

        request.RequestedShipment.LabelSpecification.LabelStockTypeSpecified = True
    End Sub

    ''' <summary>
    ''' Duties are also billed to the sender's account, here with SenderCountryCode as the payor's
    ''' country.
    ''' </summary>
    Sub SetCustomsClearanceDetails(ByRef request As ProcessShipmentRequest)
        request.RequestedShipment.CustomsClearanceDetail = New CustomsClearanceDetail()

        request.RequestedShipment.CustomsClearanceDetail.DutiesPayment = New Payment()

        request.RequestedShipment.CustomsClearanceDetail.DutiesPayment.PaymentType = PaymentType.SENDER

        request.RequestedShipment.CustomsClearanceDetail.DutiesPayment.Payor = New Payor()
        request.RequestedShipment.CustomsClearanceDetail.DutiesPayment.Payor.ResponsibleParty = New Party()
        request.RequestedShipment.CustomsClearanceDetail.DutiesPayment.Payor.ResponsibleParty.AccountNumber = objFedx_local.AccountNumber
        request.RequestedShipment.CustomsClearanceDetail.DutiesPayment.Payor.ResponsibleParty.Contact = New Contact()

        request.RequestedShipment.CustomsClearanceDetail.DutiesPayment.Payor.ResponsibleParty.Address = New Fedx.GenerateAWBNo.Address()
        request.RequestedShipment.CustomsClearanceDetail.DutiesPayment.Payor.ResponsibleParty.Address.CountryCode = objFedx_local.SenderCountryCode

        request.RequestedShipment.CustomsClearanceDetail.DocumentContent = InternationalDocumentContentType.NON_DOCUMENTS
        request.RequestedShipment.CustomsClearanceDetail.DocumentContentSpecified = True

        request.RequestedShipment.CustomsClearanceDetail.CustomsValue = New Money()
        request.RequestedShipment.CustomsClearanceDetail.CustomsValue.Amount = objFedx_local.CustomValueAmount
        request.RequestedShipment.CustomsClearanceDetail.CustomsValue.Currency = objFedx_local.CustomValueCurrency

        request.RequestedShipment.CustomsClearanceDetail.CommercialInvoice = New CommercialInvoice()
        request.RequestedShipment.CustomsClearanceDetail.CommercialInvoice.Purpose = PurposeOfShipmentType.SOLD
        request.RequestedShipment.CustomsClearanceDetail.CommercialInvoice.PurposeSpecified = True
        request.RequestedShipment.CustomsClearanceDetail.CommercialInvoice.CustomerReferences = New CustomerReference() {New CustomerReference()}
        request.RequestedShipment.CustomsClearanceDetail.CommercialInvoice.CustomerReferences(0).CustomerReferenceType = CustomerReferenceType.CUSTOMER_REFERENCE
        request.RequestedShipment.CustomsClearanceDetail.CommercialInvoice.CustomerReferences(0).Value = objFedx_local.CustomerReferenceNo
        ' Passes the full piece count, which SetCommodityDetails then reduces according to AWBNo.
        SetCommodityDetails(request, objFedx_local.NumberOfPieces)
    End Sub

    ''' <summary>
    ''' Builds the commodity list for one request, with a length that depends on AWBNo: 1 while
    ''' there is no master number, and count - 1 after that. For 3 pieces, the first request gets 1
    ''' commodity and each later request gets 2. For 1 piece with AWBNo already set, New
    ''' Commodity(-1) {} gives an empty array and both loops are skipped.
    ''' </summary>
    Sub SetCommodityDetails(ByRef request As ProcessShipmentRequest, ByVal count As Long)
        If objFedx_local.AWBNo <> "" Then count = count - 1 Else count = 1

        request.RequestedShipment.CustomsClearanceDetail.Commodities = New Commodity(count - 1) {}
        For x As Long = 0 To count - 1
            ' Every slot is created before the fill loop, because that loop dereferences each one.
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x) = New Commodity()
        Next
        For x As Long = 0 To count - 1
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).NumberOfPieces = 1
            ' Descriptions are numbered from 1: Tyres 1, Tyres 2 and so on.
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).Description = "Tyres " & x + 1
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).CountryOfManufacture = "IN"

            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).Weight = New Weight()
            ' The per-commodity weight is the total split evenly and rounded to 5 decimals, so 10
            ' kg over 3 pieces gives 3.33333.
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).Weight.Value = Math.Round(objFedx_local.ItemWeight / objFedx_local.NumberOfPieces, 5)
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).Weight.Units = WeightUnits.KG

            ' Every commodity carries the full piece count as its quantity, and its unit price and
            ' customs value are each the whole CustomValueAmount.
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).Quantity = objFedx_local.NumberOfPieces
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).QuantitySpecified = True
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).QuantityUnits = "EA"
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).UnitPrice = New Money()
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).UnitPrice.Amount = objFedx_local.CustomValueAmount
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).UnitPrice.Currency = objFedx_local.CustomValueCurrency

            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).CustomsValue = New Money()
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).CustomsValue.Amount = objFedx_local.CustomValueAmount
            request.RequestedShipment.CustomsClearanceDetail.Commodities(x).CustomsValue.Currency = objFedx_local.CustomValueCurrency
        Next
    End Sub

    ''' <summary>
    ''' Sends one line item per request. Its SequenceNumber is Sno when AWBNo is set and 1
    ''' otherwise, so a new shipment numbers its pieces 1, 2, 3 and so on.
    ''' </summary>
    Sub SetPackageLineItems(ByRef request As ProcessShipmentRequest)
        request.RequestedShipment.RequestedPackageLineItems = New RequestedPackageLineItem() {New RequestedPackageLineItem()}
        If objFedx_local.AWBNo <> "" Then request.RequestedShipment.RequestedPackageLineItems(0).SequenceNumber = Sno Else request.RequestedShipment.RequestedPackageLineItems(0).SequenceNumber = 1
        request.RequestedShipment.RequestedPackageLineItems(0).Weight = New Weight()

        ' Each line item carries the full ItemWeight, not the per-piece share used for
        ' commodities.
        request.RequestedShipment.RequestedPackageLineItems(0).Weight.Value = objFedx_local.ItemWeight
        request.RequestedShipment.RequestedPackageLineItems(0).Weight.Units = WeightUnits.KG

        request.RequestedShipment.RequestedPackageLineItems(0).Dimensions = New Dimensions()

        ' Fixed 10 x 10 x 10 cm dimensions are sent for every piece.
        request.RequestedShipment.RequestedPackageLineItems(0).Dimensions.Length = "10"
        request.RequestedShipment.RequestedPackageLineItems(0).Dimensions.Width = "10"
        request.RequestedShipment.RequestedPackageLineItems(0).Dimensions.Height = "10"
        request.RequestedShipment.RequestedPackageLineItems(0).Dimensions.Units = LinearUnits.CM

        request.RequestedShipment.RequestedPackageLineItems(0).CustomerReferences = New CustomerReference() {New CustomerReference()}
        request.RequestedShipment.RequestedPackageLineItems(0).CustomerReferences(0).CustomerReferenceType = CustomerReferenceType.CUSTOMER_REFERENCE
        request.RequestedShipment.RequestedPackageLineItems(0).CustomerReferences(0).Value = objFedx_local.CustomerReferenceNo

    End Sub

    ''' <summary>
    ''' For each completed package, records its tracking numbers and then writes its label. A reply
    ''' without CompletedShipmentDetail throws, and FedxShip's handler catches it.
    ''' </summary>
    Sub ShowShipmentReply(ByRef reply As ProcessShipmentReply, ByVal isCodShipment As Boolean)
        For Each packageDetail As CompletedPackageDetail In reply.CompletedShipmentDetail.CompletedPackageDetails
            ShowTrackingDetails(packageDetail.TrackingIds)
            ShowShipmentLabels(reply.CompletedShipmentDetail, packageDetail, isCodShipment)
        Next
    End Sub

    Sub ShowTrackingDetails(ByRef TrackingIds As TrackingId())
        If Not TrackingIds Is Nothing Then
            For Each trackingid As TrackingId In TrackingIds
                ' Only the first tracking number seen while AWBNo is blank becomes AWBNo, and that
                ' is the master number later requests attach to. AWBNo must not be Nothing here,
                ' because Trim is called on it.
                If objFedx_local.AWBNo.Trim = "" Then objFedx_local.AWBNo = trackingid.TrackingNumber
                ' Each number is prepended with a trailing comma, so starting from empty, numbers
                ' A and then B give "B,A,".
                objFedx_local.AllAWBNo = trackingid.TrackingNumber + "," + objFedx_local.AllAWBNo
            Next
        End If
    End Sub

    ''' <summary>
    ''' Saves the first label part of the package under
    ''' FilePath\FEDEX\&lt;CustomsClearanceCustomerReferenceNo&gt;\. For a single-piece COD shipment
    ''' it also saves the COD return label there.
    ''' </summary>
    Sub ShowShipmentLabels(ByRef CompletedShipmentDetail As CompletedShipmentDetail, ByRef packageDetail As CompletedPackageDetail, ByVal isCodShipment As Boolean)
        Dim labelFolder As String = ""

        If Not packageDetail.Label.Parts(0).Image Is Nothing Then
            labelFolder = objFedx_local.FilePath + "\FEDEX\" + objFedx_local.CustomsClearanceCustomerReferenceNo + "\"
            ' Created on demand. Directory.CreateDirectory also builds any missing parent folders.
            If Not Directory.Exists(labelFolder) Then Directory.CreateDirectory(labelFolder)

            ' Slashes in the reference are replaced because they would act as path separators.
            ' Reference A/7 with tracking number 123 gives INV(A-7)AWB(123).txt.
            Dim labelFileName As String = labelFolder + "INV(" + objFedx_local.CustomerReferenceNo.Replace("/", "-") + ")AWB(" + packageDetail.TrackingIds(0).TrackingNumber + ").txt"
            SaveLabel(labelFileName, packageDetail.Label.Parts(0).Image)

            ' COD return labels are looked for only when the shipment has one piece, so
            ' multi-piece COD shipments save none here.
            If isCodShipment And objFedx_local.NumberOfPieces = 1 Then
                For Each associatedShipmentDetail As AssociatedShipmentDetail In CompletedShipmentDetail.AssociatedShipments
                    If associatedShipmentDetail.Type = AssociatedShipmentType.COD_RETURN Then
                        If Not associatedShipmentDetail.Label.Parts(0).Image Is Nothing Then
                            ' Same name as the package label with a CR suffix, so both files sit
                            ' side by side.
                            Dim CODReturnFileName As String = labelFolder + "INV(" + objFedx_local.CustomerReferenceNo.Replace("/", "-") + ")AWB(" + packageDetail.TrackingIds(0).TrackingNumber + ")CR.txt"
                            SaveLabel(CODReturnFileName, associatedShipmentDetail.Label.Parts(0).Image)
                        End If
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the raw label bytes, rewrites the file to its first EPL2 block and, if PrintLabel is
    ''' set, copies the file to the printer through a generated batch file. FileMode.Create
    ''' overwrites a file of the same name, and errors while creating or writing it are not caught
    ''' here but reach FedxShip's handler.
    ''' </summary>
    Sub SaveLabel(ByRef labelFileName As String, ByRef labelBuffer As Byte())
        Dim labelStream As New FileStream(labelFileName, FileMode.Create)
        labelStream.Write(labelBuffer, 0, labelBuffer.Length)
        labelStream.Close()
        Threading.Thread.Sleep(1000)
        Try
            Dim labelText As String = My.Computer.FileSystem.ReadAllText(labelFileName)

            ' The EPL2 text is cut at each CRLF followed by "N", and only the first non-empty
            ' block is written back, wrapped in those separators. If the separator never occurs
            ' the whole text is kept with "N" added in front. An empty file makes substrings(0)
            ' throw, and the Catch below reports that in ErrorMsg.
            Dim substrings() As String = labelText.Split(New String() {vbCrLf + "N"}, StringSplitOptions.RemoveEmptyEntries)
            File.WriteAllText(labelFileName, vbCrLf + "N" + substrings(0) & vbCrLf + "N" + vbCrLf)

            If PrintLabel = False Then Exit Sub

            Dim pset As New PrinterSettings
            Dim printerName As String = ""
            Dim savedPrinterName As String
            ' After the loop printerName is empty only when no printers are installed. Without a
            ' default printer it holds the last name listed.
            For Each printerName In PrinterSettings.InstalledPrinters
                pset.PrinterName = printerName
                If pset.IsDefaultPrinter Then
                    Exit For
                End If

            Next
            If printerName = "" Then
                MsgBox("No default printer is selected or installed to print on Thermal Printer.")
                Exit Sub
            End If
            ' The printer name is stored only once. After DefaultPrinter.txt exists, its contents
            ' override whatever the current default printer is, so changing printers means editing
            ' or deleting that file.
            If File.Exists(AppDomain.CurrentDomain.BaseDirectory + "\DefaultPrinter.txt") = False Then
                File.WriteAllText(AppDomain.CurrentDomain.BaseDirectory + "\DefaultPrinter.txt", printerName)
            End If
            savedPrinterName = File.ReadAllText(AppDomain.CurrentDomain.BaseDirectory + "\DefaultPrinter.txt")
            ' The batch holds a single Copy command that sends the raw EPL2 file to the printer
            ' name. Percent signs in the path are doubled so the batch interpreter does not expand
            ' them, which turns C:\L\a%b.txt into "C:\L\a%%b.txt". The printer name goes through
            ' EscapeBatchWord.
            File.WriteAllText(AppDomain.CurrentDomain.BaseDirectory + "\print.bat", "Copy " + """" + labelFileName.Replace("%", "%%") + """ " + EscapeBatchWord(savedPrinterName))
            Threading.Thread.Sleep(1000)
            Dim procStartInfo As New ProcessStartInfo()
            procStartInfo.CreateNoWindow = False
            procStartInfo.UseShellExecute = False
            procStartInfo.FileName = AppDomain.CurrentDomain.BaseDirectory + "\print.bat"
            procStartInfo.WindowStyle = ProcessWindowStyle.Hidden
            Dim proc As New Process()
            proc.StartInfo = procStartInfo
            ' The batch is started but not awaited, so a print failure inside it never reaches
            ' ErrorMsg. Each label overwrites print.bat.
            proc.Start()
        Catch ex As Exception
            ' A failure to read, trim or print the label is reported in ErrorMsg.
            objFedx_local.ErrorMsg = ex.Message + vbCrLf + objFedx_local.ErrorMsg
        End Try
    End Sub

    ''' <summary>
    ''' Escapes a word for a batch command line: % is doubled, and ^, &amp;, |, &lt;, &gt;, (, ) and
    ''' the double quote each get a caret in front. HP (A&amp;B) becomes HP ^(A^&amp;B^). All other
    ''' characters, spaces included, pass through unchanged.
    ''' </summary>
    Private Function EscapeBatchWord(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            If ch = "%"c Then
                sb.Append("%%")
            ElseIf "^&|<>()""".IndexOf(ch) >= 0 Then
                sb.Append("^"c).Append(ch)
            Else
                sb.Append(ch)
            End If
        Next
        Return sb.ToString()
    End Function
#End Region

End Class
