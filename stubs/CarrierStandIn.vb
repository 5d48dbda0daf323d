' Stand-in for the carrier's Ship v17 and Track v10 SOAP services, which can't be reached from
' here. It listens on localhost, answers SOAP 1.1 posts by their SOAPAction, reads and writes the
' bodies with XmlSerializer over the library's own types, and keeps what it booked in memory.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml
Imports System.Xml.Serialization
Imports Fedx.GenerateAWBNo

''' <summary>
''' One piece that the stand-in booked: its tracking number and the request that booked it.
''' </summary>
Public Class BookedPiece
    Public Property TrackingNumber As String
    Public Property Request As ProcessShipmentRequest
End Class

''' <summary>
''' A booked shipment: the master tracking number and its pieces, in the order they were booked.
''' </summary>
Public Class BookedShipment
    Public Property MasterTrackingNumber As String
    Public ReadOnly Property Pieces As New List(Of BookedPiece)
End Class

Partial Public Class CarrierStandIn
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const ShipNamespace As String = "http://fedex.com/ws/ship/v17"

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly serializers As New Dictionary(Of String, XmlSerializer)
    ''' <summary>
    ''' Each booked piece takes the next value of this counter, so tracking numbers run in sequence
    ''' from a fixed start, unlike the carrier's service, which assigns its own numbers.
    ''' </summary>
    Private lastNumber As Long = 794600000000

    ''' <summary>
    ''' The shipments booked in this run, by master tracking number.
    ''' </summary>
    Public ReadOnly Property Shipments As New Dictionary(Of String, BookedShipment)

    Public Sub New(ByVal port As Integer)
        listener.Prefixes.Add("http://localhost:" & port & "/")
    End Sub

    Public Sub Start()
        listener.Start()
        Dim worker As New Threading.Thread(AddressOf Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Exit While
            End Try
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
            End Try
        End While
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim action As String = If(context.Request.Headers("SOAPAction"), "").Trim(""""c)
        Dim envelope As New XmlDocument()
        envelope.Load(context.Request.InputStream)
        Dim manager As New XmlNamespaceManager(envelope.NameTable)
        manager.AddNamespace("soap", SoapNamespace)
        Dim body As XmlElement = CType(envelope.SelectSingleNode("/soap:Envelope/soap:Body/*", manager), XmlElement)

        Dim reply As Object
        Select Case action
            Case ShipNamespace & "/processShipment"
                reply = ProcessShipment(Read(Of ProcessShipmentRequest)(body))
            Case Else
                reply = AnswerTrack(action, body)
        End Select

        Dim output As New MemoryStream()
        Using writer As XmlWriter = XmlWriter.Create(output, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            writer.WriteStartElement("soap", "Envelope", SoapNamespace)
            writer.WriteStartElement("soap", "Body", SoapNamespace)
            If reply Is Nothing Then
                context.Response.StatusCode = 500
                writer.WriteStartElement("soap", "Fault", SoapNamespace)
                writer.WriteElementString("faultcode", "soap:Client")
                writer.WriteElementString("faultstring", "Unknown SOAPAction " & action)
                writer.WriteEndElement()
            Else
                SerializerFor(reply.GetType(), reply.GetType().Name, XmlNamespaceOf(reply.GetType())).Serialize(writer, reply)
            End If
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = output.Length
        context.Response.OutputStream.Write(output.ToArray(), 0, CInt(output.Length))
        context.Response.Close()
    End Sub

    Private Shared Function XmlNamespaceOf(ByVal type As Type) As String
        Return CType(Attribute.GetCustomAttribute(type, GetType(XmlTypeAttribute)), XmlTypeAttribute).Namespace
    End Function

    Private Function SerializerFor(ByVal type As Type, ByVal element As String, ByVal xmlNamespace As String) As XmlSerializer
        Dim key As String = type.FullName & " " & element
        SyncLock serializers
            If Not serializers.ContainsKey(key) Then
                serializers(key) = New XmlSerializer(type, New XmlRootAttribute(element) With {.Namespace = xmlNamespace})
            End If
            Return serializers(key)
        End SyncLock
    End Function

    Private Function Read(Of T)(ByVal body As XmlElement) As T
        Return CType(SerializerFor(GetType(T), body.LocalName, body.NamespaceURI).Deserialize(New XmlNodeReader(body)), T)
    End Function

    ''' <summary>
    ''' The refusal every service gives when the user credential or the client detail is blank, or
    ''' Nothing when they are complete.
    ''' </summary>
    Private Shared Function CredentialRefusal(ByVal key As String, ByVal password As String, ByVal account As String, ByVal meter As String) As String
        ' Only blankness is checked, so any non-blank key, password, account and meter number pass
        ' here, unlike the carrier's service, which authenticates them against a registered
        ' account and meter.
        If String.IsNullOrWhiteSpace(key) OrElse String.IsNullOrWhiteSpace(password) Then
            Return "Authentication Failed: the user credential's key or password is blank."
        End If
        If String.IsNullOrWhiteSpace(account) OrElse String.IsNullOrWhiteSpace(meter) Then
            Return "Authentication Failed: the client detail's account or meter number is blank."
        End If
        Return Nothing
    End Function

    Private Function NewTrackingNumber() As String
        Return Threading.Interlocked.Increment(lastNumber).ToString()
    End Function

    Private Function ProcessShipment(ByVal request As ProcessShipmentRequest) As ProcessShipmentReply
        Dim shipment As RequestedShipment = request.RequestedShipment
        Dim master As String = shipment.MasterTrackingId?.TrackingNumber
        Dim recipient As Address = shipment.Recipient?.Address
        Dim refusal As String = CredentialRefusal(request.WebAuthenticationDetail?.UserCredential?.Key, request.WebAuthenticationDetail?.UserCredential?.Password,
                                                  request.ClientDetail?.AccountNumber, request.ClientDetail?.MeterNumber)
        If refusal Is Nothing Then
            If recipient Is Nothing OrElse recipient.StreetLines Is Nothing OrElse recipient.StreetLines.All(AddressOf String.IsNullOrWhiteSpace) Then
                refusal = "Recipient street line is required."
            ElseIf String.IsNullOrWhiteSpace(recipient.City) Then
                refusal = "Recipient city is required."
            ElseIf String.IsNullOrWhiteSpace(recipient.CountryCode) Then
                refusal = "Recipient country code is required."
            ElseIf master IsNot Nothing AndAlso Not Shipments.ContainsKey(master) Then
                refusal = "Master tracking number " & master & " is not a shipment booked here."
            End If
        End If

        Dim reply As New ProcessShipmentReply With {.TransactionDetail = request.TransactionDetail, .Version = New VersionId()}
        If refusal IsNot Nothing Then
            reply.HighestSeverity = NotificationSeverityType.ERROR
            reply.Notifications = {New Notification With {.Severity = NotificationSeverityType.ERROR, .Source = "ship", .Code = "1000", .Message = refusal}}
            Return reply
        End If

        Dim piece As New BookedPiece With {.TrackingNumber = NewTrackingNumber(), .Request = request}
        SyncLock Shipments
            If master Is Nothing Then
                master = piece.TrackingNumber
                Shipments(master) = New BookedShipment With {.MasterTrackingNumber = master}
            End If
            Shipments(master).Pieces.Add(piece)
        End SyncLock

        Dim line As RequestedPackageLineItem = shipment.RequestedPackageLineItems(0)
        reply.HighestSeverity = NotificationSeverityType.SUCCESS
        reply.Notifications = {New Notification With {.Severity = NotificationSeverityType.SUCCESS, .Source = "ship", .Code = "0000", .Message = "Success"}}
        reply.CompletedShipmentDetail = New CompletedShipmentDetail With {
            .MasterTrackingId = New TrackingId With {.TrackingIdType = TrackingIdType.EXPRESS, .TrackingIdTypeSpecified = True, .TrackingNumber = master},
            .CompletedPackageDetails = {New CompletedPackageDetail With {
                .SequenceNumber = line.SequenceNumber,
                .TrackingIds = {New TrackingId With {.TrackingIdType = TrackingIdType.EXPRESS, .TrackingIdTypeSpecified = True, .TrackingNumber = piece.TrackingNumber}},
                .Label = Document(ShippingLabel(shipment, line, piece.TrackingNumber))}}}
        Dim cod As CodDetail = shipment.SpecialServicesRequested?.CodDetail
        If cod IsNot Nothing AndAlso shipment.SpecialServicesRequested.SpecialServiceTypes.Contains(ShipmentSpecialServiceType.COD) Then
            reply.CompletedShipmentDetail.AssociatedShipments = {New AssociatedShipmentDetail With {
                .Type = AssociatedShipmentType.COD_RETURN, .TypeSpecified = True,
                .Label = Document(CodReturnLabel(shipment, cod, piece.TrackingNumber))}}
        End If
        Return reply
    End Function

    ''' <summary>
    ''' Every label is returned as EPL2 text, whatever label image type the request asks for, unlike
    ''' the carrier's service, which renders the label in the requested type.
    ''' </summary>
    Private Shared Function Document(ByVal epl2 As String) As ShippingDocument
        Return New ShippingDocument With {
            .ImageType = ShippingDocumentImageType.EPL2, .ImageTypeSpecified = True,
            .Parts = {New ShippingDocumentPart With {.DocumentPartSequenceNumber = "1", .Image = Encoding.ASCII.GetBytes(epl2)}}}
    End Function

    ''' <summary>
    ''' An EPL2 text line at the given height; quotes and backslashes in the value are escaped.
    ''' </summary>
    Private Shared Function Text(ByVal y As Integer, ByVal value As String) As String
        Return "A30," & y & ",0,3,1,1,N,""" & If(value, "").Replace("\", "\\").Replace("""", "\""") & """"
    End Function

    ''' <summary>
    ''' Text lines for a party: a heading, then name, company, street lines and city line.
    ''' </summary>
    Private Shared Function PartyLines(ByVal heading As String, ByVal contact As Contact, ByVal address As Address) As List(Of String)
        Dim lines As New List(Of String) From {heading, contact?.PersonName, contact?.CompanyName}
        If address IsNot Nothing Then
            If address.StreetLines IsNot Nothing Then lines.AddRange(address.StreetLines)
            lines.Add(String.Join(" ", {address.City, address.StateOrProvinceCode, address.PostalCode, address.CountryCode}.Where(Function(s) Not String.IsNullOrEmpty(s))))
        End If
        Return lines.Where(Function(s) Not String.IsNullOrEmpty(s)).ToList()
    End Function

    ''' <summary>
    ''' EPL2 blocks, each beginning with CRLF and N (clear the image buffer) and ending with P1.
    ''' </summary>
    Private Shared Function Epl2Block(ByVal lines As IEnumerable(Of String)) As String
        ' The label carries text lines only and no barcode, unlike the carrier's labels, which
        ' always carry one.
        Dim block As New StringBuilder(vbCrLf & "N" & vbCrLf & "q812" & vbCrLf)
        Dim y As Integer = 30
        For Each line As String In lines
            block.Append(Text(y, line)).Append(vbCrLf)
            y += 30
        Next
        Return block.Append("P1" & vbCrLf).ToString()
    End Function

    Private Shared Function ShippingLabel(ByVal shipment As RequestedShipment, ByVal line As RequestedPackageLineItem, ByVal number As String) As String
        Dim lines As List(Of String) = PartyLines("FROM:", shipment.Shipper?.Contact, shipment.Shipper?.Address)
        lines.AddRange(PartyLines("TO:", shipment.Recipient?.Contact, shipment.Recipient?.Address))
        lines.Add("TRK# " & number)
        lines.Add("WGT " & line.Weight?.Value & " " & line.Weight?.Units.ToString())
        lines.Add("PIECE " & line.SequenceNumber & " OF " & shipment.PackageCount)
        lines.Add(shipment.ServiceType.ToString())
        Dim docTab As New List(Of String) From {"DOC TAB", "TRK# " & number, "SHIP DATE " & shipment.ShipTimestamp.ToString("yyyy-MM-dd")}
        Return Epl2Block(lines) & Epl2Block(docTab)
    End Function

    Private Shared Function CodReturnLabel(ByVal shipment As RequestedShipment, ByVal cod As CodDetail, ByVal number As String) As String
        Dim lines As List(Of String) = PartyLines("FROM:", shipment.Recipient?.Contact, shipment.Recipient?.Address)
        lines.AddRange(PartyLines("TO:", cod.FinancialInstitutionContactAndAddress?.Contact, cod.FinancialInstitutionContactAndAddress?.Address))
        lines.Add("COD RETURN FOR TRK# " & number)
        lines.Add("COD " & cod.CodCollectionAmount?.Amount & " " & cod.CodCollectionAmount?.Currency)
        lines.Add("REMIT TO " & cod.RemitToName)
        Return Epl2Block(lines)
    End Function
End Class
