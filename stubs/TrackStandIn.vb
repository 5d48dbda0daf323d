' Stand-in for the carrier's Track v10 SOAP service, which can't be reached from here: it answers
' track, the proof-of-delivery letter and fax, and notifications from the shipments that the ship
' stand-in booked. It sends no fax and no mail.
Imports System.Text
Imports System.Xml
Imports Fedx.TrackAWBNo
Imports Ship = Fedx.GenerateAWBNo

Partial Public Class CarrierStandIn
    Private Const TrackNamespace As String = "http://fedex.com/ws/track/v10"

    Private lastFaxNumber As Long = 0

    Private Function AnswerTrack(ByVal action As String, ByVal body As XmlElement) As Object
        Select Case action
            Case TrackNamespace & "/track"
                Return Track(Read(Of TrackRequest)(body))
            Case TrackNamespace & "/retrieveSignatureProofOfDeliveryLetter"
                Return Letter(Read(Of SignatureProofOfDeliveryLetterRequest)(body))
            Case TrackNamespace & "/sendSignatureProofOfDeliveryFax"
                Return Fax(Read(Of SignatureProofOfDeliveryFaxRequest)(body))
            Case TrackNamespace & "/sendNotifications"
                Return Notify(Read(Of SendNotificationsRequest)(body))
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' A track reply of type T to the request: SUCCESS, or ERROR with the refusal's notification.
    ''' All four replies share these members, which are reached late-bound.
    ''' </summary>
    Private Shared Function Answered(Of T As New)(ByVal request As Object, ByVal refusal As String) As T
        Dim reply As Object = New T()
        reply.TransactionDetail = request.TransactionDetail
        reply.Version = New VersionId()
        reply.Notifications = {TrackNotification(refusal)}
        reply.HighestSeverity = reply.Notifications(0).Severity
        Return CType(reply, T)
    End Function

    ''' <summary>
    ''' SUCCESS when there is no refusal, else ERROR with the refusal as its message.
    ''' </summary>
    Private Shared Function TrackNotification(ByVal refusal As String) As Notification
        Return New Notification With {.Severity = If(refusal Is Nothing, NotificationSeverityType.SUCCESS, NotificationSeverityType.ERROR), .Source = "trck",
                                      .Code = If(refusal Is Nothing, "0", "1000"), .Message = If(refusal, "Request was successfully processed.")}
    End Function

    Private Shared Function UnknownNumber(ByVal number As String) As String
        Return "Tracking number " & number & " is not a shipment booked here."
    End Function

    Private Shared Function TrackRefusal(ByVal authentication As WebAuthenticationDetail, ByVal client As ClientDetail) As String
        Return CredentialRefusal(authentication?.UserCredential?.Key, authentication?.UserCredential?.Password, client?.AccountNumber, client?.MeterNumber)
    End Function

    ''' <summary>
    ''' The booked piece with this tracking number, or Nothing.
    ''' </summary>
    Private Function FindPiece(ByVal number As String) As BookedPiece
        SyncLock Shipments
            Return Shipments.Values.SelectMany(Function(s) s.Pieces).FirstOrDefault(Function(p) p.TrackingNumber = number)
        End SyncLock
    End Function

    ''' <summary>
    ''' The refusal for a request about one piece: blank credentials, or a number never booked.
    ''' </summary>
    Private Function PieceRefusal(ByVal request As Object, ByVal number As String, ByRef piece As BookedPiece) As String
        Dim refusal As String = TrackRefusal(request.WebAuthenticationDetail, request.ClientDetail)
        If refusal IsNot Nothing Then Return refusal
        piece = FindPiece(number)
        If piece Is Nothing Then Return UnknownNumber(number)
        Return Nothing
    End Function

    Private Shared Function TrackAddress(ByVal address As Ship.Address) As Address
        If address Is Nothing Then Return Nothing
        Return New Address With {.StreetLines = address.StreetLines, .City = address.City, .StateOrProvinceCode = address.StateOrProvinceCode,
                                 .PostalCode = address.PostalCode, .CountryCode = address.CountryCode, .CountryName = address.CountryName}
    End Function

    Private Shared Function TrackContact(ByVal contact As Ship.Contact) As Contact
        If contact Is Nothing Then Return Nothing
        Return New Contact With {.PersonName = contact.PersonName, .CompanyName = contact.CompanyName, .PhoneNumber = contact.PhoneNumber}
    End Function

    Private Function Track(ByVal request As TrackRequest) As TrackReply
        Dim reply As TrackReply = Answered(Of TrackReply)(request, TrackRefusal(request.WebAuthenticationDetail, request.ClientDetail))
        If reply.HighestSeverity = NotificationSeverityType.ERROR Then Return reply
        reply.CompletedTrackDetails = (From selection In If(request.SelectionDetails, {})
                                       Let detail = TrackDetailOf(selection.PackageIdentifier?.Value)
                                       Select New CompletedTrackDetail With {
                                           .HighestSeverity = detail.Notification.Severity, .HighestSeveritySpecified = True,
                                           .Notifications = {detail.Notification}, .TrackDetailsCount = "1", .TrackDetails = {detail}}).ToArray()
        Return reply
    End Function

    Private Function TrackDetailOf(ByVal number As String) As TrackDetail
        Dim piece As BookedPiece = FindPiece(number)
        If piece Is Nothing Then
            Return New TrackDetail With {.TrackingNumber = number, .Notification = TrackNotification(UnknownNumber(number))}
        End If
        Dim shipment As Ship.RequestedShipment = piece.Request.RequestedShipment
        Dim line As Ship.RequestedPackageLineItem = shipment.RequestedPackageLineItems(0)
        ' Every booked piece reports the same fixed status and no scan events, however long ago it
        ' was booked, unlike the carrier's service, which reports the package's status as it
        ' moves.
        Return New TrackDetail With {
            .Notification = TrackNotification(Nothing),
            .TrackingNumber = piece.TrackingNumber,
            .StatusDetail = New TrackStatusDetail With {.Code = "OC", .Description = "Shipment information sent to FedEx"},
            .CarrierCode = CarrierCodeType.FDXE, .CarrierCodeSpecified = True,
            .Service = New TrackServiceDescriptionDetail With {
                .Type = CType([Enum].Parse(GetType(ServiceType), shipment.ServiceType.ToString()), ServiceType), .TypeSpecified = True,
                .Description = shipment.ServiceType.ToString()},
            .PackageWeight = New Weight With {
                .Value = line.Weight.Value, .ValueSpecified = True,
                .Units = CType([Enum].Parse(GetType(WeightUnits), line.Weight.Units.ToString()), WeightUnits), .UnitsSpecified = True},
            .PackageSequenceNumber = line.SequenceNumber, .PackageCount = shipment.PackageCount,
            .Shipper = TrackContact(shipment.Shipper?.Contact), .ShipperAddress = TrackAddress(shipment.Shipper?.Address),
            .Recipient = TrackContact(shipment.Recipient?.Contact), .DestinationAddress = TrackAddress(shipment.Recipient?.Address),
            .ShipTimestamp = shipment.ShipTimestamp, .ShipTimestampSpecified = True}
    End Function

    Private Function Letter(ByVal request As SignatureProofOfDeliveryLetterRequest) As SignatureProofOfDeliveryLetterReply
        Dim piece As BookedPiece = Nothing
        Dim reply As SignatureProofOfDeliveryLetterReply = Answered(Of SignatureProofOfDeliveryLetterReply)(request, PieceRefusal(request, request.QualifiedTrackingNumber?.TrackingNumber, piece))
        If reply.HighestSeverity = NotificationSeverityType.ERROR Then Return reply
        Dim shipment As Ship.RequestedShipment = piece.Request.RequestedShipment
        Dim recipient As Ship.Party = shipment.Recipient
        Dim destination As New List(Of String)(If(recipient.Address.StreetLines, {}))
        destination.AddRange({recipient.Address.City, recipient.Address.StateOrProvinceCode, recipient.Address.PostalCode, recipient.Address.CountryCode})
        Dim text As New StringBuilder()
        text.AppendLine("Signature Proof of Delivery")
        text.AppendLine("Tracking number: " & piece.TrackingNumber)
        text.AppendLine("Ship date: " & shipment.ShipTimestamp.ToString("yyyy-MM-dd"))
        text.AppendLine("Recipient: " & String.Join(", ", {recipient.Contact?.PersonName, recipient.Contact?.CompanyName}.Where(Function(s) Not String.IsNullOrEmpty(s))))
        text.AppendLine("Destination: " & String.Join(", ", destination.Where(Function(s) Not String.IsNullOrEmpty(s))))
        ' The letter is plain UTF-8 text with no signature image, unlike the carrier's service,
        ' which returns the proof of delivery as a formatted document.
        reply.Letter = Encoding.UTF8.GetBytes(text.ToString())
        Return reply
    End Function

    Private Function Fax(ByVal request As SignatureProofOfDeliveryFaxRequest) As SignatureProofOfDeliveryFaxReply
        Dim piece As BookedPiece = Nothing
        Dim refusal As String = PieceRefusal(request, request.QualifiedTrackingNumber?.TrackingNumber, piece)
        If refusal Is Nothing AndAlso String.IsNullOrWhiteSpace(request.FaxRecipient?.Contact?.FaxNumber) Then refusal = "The fax recipient has no fax number."
        Dim reply As SignatureProofOfDeliveryFaxReply = Answered(Of SignatureProofOfDeliveryFaxReply)(request, refusal)
        If refusal Is Nothing Then reply.FaxConfirmationNumber = "FAX" & Threading.Interlocked.Increment(lastFaxNumber).ToString("D8")
        Return reply
    End Function

    Private Function Notify(ByVal request As SendNotificationsRequest) As SendNotificationsReply
        Dim piece As BookedPiece = Nothing
        Dim refusal As String = PieceRefusal(request, request.TrackingNumber, piece)
        If refusal Is Nothing AndAlso (request.NotificationDetail?.Recipients Is Nothing OrElse request.NotificationDetail.Recipients.Length = 0) Then
            refusal = "At least one e-mail recipient is required."
        End If
        Dim reply As SendNotificationsReply = Answered(Of SendNotificationsReply)(request, refusal)
        If refusal Is Nothing Then
            ' A booked package is not delivered yet, so its exception and delivery events are still open to a recipient.
            Dim shipment As Ship.RequestedShipment = piece.Request.RequestedShipment
            reply.Packages = {New TrackNotificationPackage With {
                .TrackingNumber = piece.TrackingNumber, .CarrierCode = CarrierCodeType.FDXE, .CarrierCodeSpecified = True,
                .ShipDate = shipment.ShipTimestamp.Date, .ShipDateSpecified = True, .Destination = TrackAddress(shipment.Recipient?.Address),
                .RecipientDetails = {EMailNotificationEventType.ON_EXCEPTION, EMailNotificationEventType.ON_DELIVERY}}}
        End If
        Return reply
    End Function
End Class
