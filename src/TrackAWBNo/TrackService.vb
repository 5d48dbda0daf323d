' Acts as a SOAP client for a remote tracking web service and holds the XML-serializable message
' types that travel over it. TrackService exposes four remote operations: track,
' retrieveSignatureProofOfDeliveryLetter, sendSignatureProofOfDeliveryFax and sendNotifications.
' Each operation has a blocking form built on Invoke and an event-based form built on InvokeAsync.
' In the event-based form, a lazily cached SendOrPostCallback routes completion to a private
' handler, which raises the matching public event. The endpoint URL comes from application
' settings, and a flag tracks whether default Windows credentials were switched on automatically
' for a localhost endpoint or set by the caller. The remaining classes are property bags that
' XmlSerializer maps to elements in one shared XML namespace, with Boolean "Specified" companions
' marking optional value-type elements.
Option Strict Off
Option Explicit On


Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace TrackAWBNo
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="TrackServiceSoapBinding", [Namespace]:="http://fedex.com/ws/track/v10")>  _
    Partial Public Class TrackService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for the letter operation. It stays Nothing until the first async
        ''' call creates it, and every later async call of the same operation reuses it. The three
        ''' fields below follow the same rule for their operations.
        ''' </summary>
        Private retrieveSignatureProofOfDeliveryLetterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private trackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendSignatureProofOfDeliveryFaxOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendNotificationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has set UseDefaultCredentials, or once the constructor has found a
        ''' non-local endpoint. While it stays False, the Url setter may turn default credentials
        ''' back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from settings and decides whether default credentials should start
        ''' switched on.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter below. At this point
            ' useDefaultCredentialsSetExplicitly still has its default value, False.
            Me.Url = Global.Fedx.My.MySettings.Default.Fedx_TrackAWBNo_TrackService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The shadowed UseDefaultCredentials setter marks the flag True as a side effect,
                ' so the next line must run after this one to record that the value was chosen
                ' automatically. Swapping the two lines would leave the flag True and block the
                ' reset in the Url setter.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint counts as explicit, so later Url changes never alter
                ' UseDefaultCredentials for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url so that changing the endpoint can also withdraw credentials that were
        ''' enabled only because the old endpoint was local.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are turned off only when all three hold: the old URL is
                ' local, the credentials were not set by the caller, and the new URL is not local.
                ' For example, moving from localhost:8080 to a remote host turns them off, while
                ' moving from one localhost port above 1023 to another leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly, so the explicit flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hides the base property so that any assignment by the caller is recorded as explicit.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised when the letter operation's async call finishes. The handler receives the reply,
        ''' or the error and cancellation status, inside the event args.
        ''' </summary>
        Public Event retrieveSignatureProofOfDeliveryLetterCompleted As retrieveSignatureProofOfDeliveryLetterCompletedEventHandler
        
        Public Event trackCompleted As trackCompletedEventHandler
        
        Public Event sendSignatureProofOfDeliveryFaxCompleted As sendSignatureProofOfDeliveryFaxCompletedEventHandler
        
        Public Event sendNotificationsCompleted As sendNotificationsCompletedEventHandler
        
        ''' <summary>
        ''' The attribute fixes the SOAP action header and sends the request object as the bare,
        ''' literal body element, with no wrapper element around it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/track/v10/retrieveSignatureProofOfDeliveryLetter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function retrieveSignatureProofOfDeliveryLetter(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/track/v10")> ByVal SignatureProofOfDeliveryLetterRequest As SignatureProofOfDeliveryLetterRequest) As <System.Xml.Serialization.XmlElementAttribute("SignatureProofOfDeliveryLetterReply", [Namespace]:="http://fedex.com/ws/track/v10")> SignatureProofOfDeliveryLetterReply
            ' Invoke serializes the request, posts it, and blocks until the reply is read. It
            ' throws if the server returns a SOAP fault or the transport fails.
            Dim results() As Object = Me.Invoke("retrieveSignatureProofOfDeliveryLetter", New Object() {SignatureProofOfDeliveryLetterRequest})
            ' A bare reply contains exactly one body element, so results(0) is the deserialized
            ' reply object.
            Return CType(results(0),SignatureProofOfDeliveryLetterReply)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so calls made through this overload cannot be told apart in
        ''' the completion event or cancelled one at a time.
        ''' </summary>
        Public Overloads Sub retrieveSignatureProofOfDeliveryLetterAsync(ByVal SignatureProofOfDeliveryLetterRequest As SignatureProofOfDeliveryLetterRequest)
            Me.retrieveSignatureProofOfDeliveryLetterAsync(SignatureProofOfDeliveryLetterRequest, Nothing)
        End Sub
        
        Public Overloads Sub retrieveSignatureProofOfDeliveryLetterAsync(ByVal SignatureProofOfDeliveryLetterRequest As SignatureProofOfDeliveryLetterRequest, ByVal userState As Object)
            ' Creates the completion delegate only once per instance, so repeated async calls
            ' allocate nothing here.
            If (Me.retrieveSignatureProofOfDeliveryLetterOperationCompleted Is Nothing) Then
                Me.retrieveSignatureProofOfDeliveryLetterOperationCompleted = AddressOf Me.OnretrieveSignatureProofOfDeliveryLetterOperationCompleted
            End If
            ' Returns at once. The base class later invokes the cached callback on the caller's
            ' synchronization context, passing an InvokeCompletedEventArgs.
            Me.InvokeAsync("retrieveSignatureProofOfDeliveryLetter", New Object() {SignatureProofOfDeliveryLetterRequest}, Me.retrieveSignatureProofOfDeliveryLetterOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unpacks the base class's completion arguments and re-raises them as the
        ''' operation-specific event.
        ''' </summary>
        Private Sub OnretrieveSignatureProofOfDeliveryLetterOperationCompleted(ByVal arg As Object)
            ' Checks the event's implicit backing field. With no subscriber, the result is dropped
            ' and no event-args object is created.
            If (Not (Me.retrieveSignatureProofOfDeliveryLetterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args. When
                ' Error is set, reading the reply from those args is expected to fail rather than
                ' return Nothing.
                RaiseEvent retrieveSignatureProofOfDeliveryLetterCompleted(Me, New retrieveSignatureProofOfDeliveryLetterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tracking request. It follows the same bare, literal document pattern as the letter
        ''' operation above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/track/v10/track", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function track(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/track/v10")> ByVal TrackRequest As TrackRequest) As <System.Xml.Serialization.XmlElementAttribute("TrackReply", [Namespace]:="http://fedex.com/ws/track/v10")> TrackReply
            ' Sends the TrackRequest as the single body element and waits for the TrackReply.
            Dim results() As Object = Me.Invoke("track", New Object() {TrackRequest})
            Return CType(results(0),TrackReply)
        End Function
        
        ''' <summary>
        ''' Tracking calls started without a userState cannot be cancelled individually.
        ''' </summary>
        Public Overloads Sub trackAsync(ByVal TrackRequest As TrackRequest)
            Me.trackAsync(TrackRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Pass a distinct userState for each concurrent tracking call, both to match replies in
        ''' trackCompleted and to target one call with CancelAsync.
        ''' </summary>
        Public Overloads Sub trackAsync(ByVal TrackRequest As TrackRequest, ByVal userState As Object)
            ' The delegate is built lazily, exactly as for the other three operations.
            If (Me.trackOperationCompleted Is Nothing) Then
                Me.trackOperationCompleted = AddressOf Me.OntrackOperationCompleted
            End If
            Me.InvokeAsync("track", New Object() {TrackRequest}, Me.trackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the synchronization context captured when trackAsync was called, so a UI
        ''' subscriber can touch controls directly.
        ''' </summary>
        Private Sub OntrackOperationCompleted(ByVal arg As Object)
            If (Not (Me.trackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller's userState comes back unchanged in the event args, which lets the
                ' caller pair each reply with its request.
                RaiseEvent trackCompleted(Me, New trackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fax request for proof of delivery. The SOAP action and element names differ from the
        ''' letter operation, but the call pattern is the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/track/v10/sendSignatureProofOfDeliveryFax", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function sendSignatureProofOfDeliveryFax(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/track/v10")> ByVal SignatureProofOfDeliveryFaxRequest As SignatureProofOfDeliveryFaxRequest) As <System.Xml.Serialization.XmlElementAttribute("SignatureProofOfDeliveryFaxReply", [Namespace]:="http://fedex.com/ws/track/v10")> SignatureProofOfDeliveryFaxReply
            ' Blocks until the fax reply arrives. Faults surface as exceptions, not as a Nothing
            ' return.
            Dim results() As Object = Me.Invoke("sendSignatureProofOfDeliveryFax", New Object() {SignatureProofOfDeliveryFaxRequest})
            Return CType(results(0),SignatureProofOfDeliveryFaxReply)
        End Function
        
        Public Overloads Sub sendSignatureProofOfDeliveryFaxAsync(ByVal SignatureProofOfDeliveryFaxRequest As SignatureProofOfDeliveryFaxRequest)
            Me.sendSignatureProofOfDeliveryFaxAsync(SignatureProofOfDeliveryFaxRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-delegate and InvokeAsync sequence as the other async operations.
        ''' </summary>
        Public Overloads Sub sendSignatureProofOfDeliveryFaxAsync(ByVal SignatureProofOfDeliveryFaxRequest As SignatureProofOfDeliveryFaxRequest, ByVal userState As Object)
            If (Me.sendSignatureProofOfDeliveryFaxOperationCompleted Is Nothing) Then
                Me.sendSignatureProofOfDeliveryFaxOperationCompleted = AddressOf Me.OnsendSignatureProofOfDeliveryFaxOperationCompleted
            End If
            Me.InvokeAsync("sendSignatureProofOfDeliveryFax", New Object() {SignatureProofOfDeliveryFaxRequest}, Me.sendSignatureProofOfDeliveryFaxOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion of the fax call to sendSignatureProofOfDeliveryFaxCompleted.
        ''' </summary>
        Private Sub OnsendSignatureProofOfDeliveryFaxOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendSignatureProofOfDeliveryFaxCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendSignatureProofOfDeliveryFaxCompleted(Me, New sendSignatureProofOfDeliveryFaxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Notification request. Its reply type, SendNotificationsReply, is defined further down in
        ''' this file.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/track/v10/sendNotifications", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function sendNotifications(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/track/v10")> ByVal SendNotificationsRequest As SendNotificationsRequest) As <System.Xml.Serialization.XmlElementAttribute("SendNotificationsReply", [Namespace]:="http://fedex.com/ws/track/v10")> SendNotificationsReply
            ' The single bare reply element deserializes into SendNotificationsReply, including
            ' its repeated Packages elements.
            Dim results() As Object = Me.Invoke("sendNotifications", New Object() {SendNotificationsRequest})
            Return CType(results(0),SendNotificationsReply)
        End Function
        
        Public Overloads Sub sendNotificationsAsync(ByVal SendNotificationsRequest As SendNotificationsRequest)
            Me.sendNotificationsAsync(SendNotificationsRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the notification call without blocking. The result arrives through
        ''' sendNotificationsCompleted.
        ''' </summary>
        Public Overloads Sub sendNotificationsAsync(ByVal SendNotificationsRequest As SendNotificationsRequest, ByVal userState As Object)
            If (Me.sendNotificationsOperationCompleted Is Nothing) Then
                Me.sendNotificationsOperationCompleted = AddressOf Me.OnsendNotificationsOperationCompleted
            End If
            Me.InvokeAsync("sendNotifications", New Object() {SendNotificationsRequest}, Me.sendNotificationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion of the notification call to sendNotificationsCompleted.
        ''' </summary>
        Private Sub OnsendNotificationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendNotificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendNotificationsCompleted(Me, New sendNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes straight to the base class, which cancels the pending call started with this same
        ''' userState. That call then completes with Cancelled set.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats a URL as local only when its host is localhost and its port is 1024 or higher. A
        ''' Nothing URL returns False without parsing.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The System.Uri constructor throws UriFormatException for a relative or malformed
            ' URL. The constructor and the Url setter therefore require absolute URLs.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Partial Public Class WebAuthenticationDetail
        
        ''' <summary>
        ''' Parent and user credentials are each serialized as a nested element holding Key and
        ''' Password, and either may be left Nothing.
        ''' </summary>
        Private parentCredentialField As WebAuthenticationCredential
        
        Private userCredentialField As WebAuthenticationCredential
        
        Public Property ParentCredential() As WebAuthenticationCredential
            Get
                Return Me.parentCredentialField
            End Get
            Set
                Me.parentCredentialField = value
            End Set
        End Property
        
        Public Property UserCredential() As WebAuthenticationCredential
            Get
                Return Me.userCredentialField
            End Get
            Set
                Me.userCredentialField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Partial Public Class WebAuthenticationCredential
        
        ''' <summary>
        ''' Stored as plain strings and written into the request XML exactly as they are set.
        ''' </summary>
        Private keyField As String
        
        Private passwordField As String
        
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Partial Public Class TrackNotificationPackage
        
        ''' <summary>
        ''' Tracking number as text, so leading zeros and any non-digit characters are kept exactly.
        ''' </summary>
        Private trackingNumberField As String
        
        Private trackingNumberUniqueIdentifiersField As String
        
        Private carrierCodeField As CarrierCodeType
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer writes CarrierCode only when
        ''' this flag is True, and sets the flag to True on read when the element is present. A
        ''' caller who sets CarrierCode but leaves the flag False sends no carrier code.
        ''' </summary>
        Private carrierCodeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the date value behind ShipDate. Without ShipDateSpecified, Date's default value
        ''' could not be told apart from "not sent".
        ''' </summary>
        Private shipDateField As Date
        
        Private shipDateFieldSpecified As Boolean
        
        Private destinationField As Address
        
        Private recipientDetailsField() As EMailNotificationEventType
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
        
        Public Property TrackingNumberUniqueIdentifiers() As String
            Get
                Return Me.trackingNumberUniqueIdentifiersField
            End Get
            Set
                Me.trackingNumberUniqueIdentifiersField = value
            End Set
        End Property
        
        Public Property CarrierCode() As CarrierCodeType
            Get
                Return Me.carrierCodeField
            End Get
            Set
                Me.carrierCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CarrierCodeSpecified() As Boolean
            Get
                Return Me.carrierCodeFieldSpecified
            End Get
            Set
                Me.carrierCodeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "date" writes only the calendar date as an xs:date value and drops the time of
        ''' day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ShipDate() As Date
            Get
                Return Me.shipDateField
            End Get
            Set
                Me.shipDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Specified rule as CarrierCodeSpecified. A ShipDate is sent only when this flag is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipDateSpecified() As Boolean
            Get
                Return Me.shipDateFieldSpecified
            End Get
            Set
                Me.shipDateFieldSpecified = value
            End Set
        End Property
        
        Public Property Destination() As Address
            Get
                Return Me.destinationField
            End Get
            Set
                Me.destinationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem makes this a wrapped list: one RecipientDetails element containing a
        ''' NotificationEventsAvailable child per entry. IsNullable False means Nothing entries are
        ''' omitted rather than written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("NotificationEventsAvailable", GetType(EMailNotificationEventType), IsNullable:=false)>  _
        Public Property RecipientDetails() As EMailNotificationEventType()
            Get
                Return Me.recipientDetailsField
            End Get
            Set
                Me.recipientDetailsField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Partial Public Class Address
        
        ''' <summary>
        ''' Street lines and the other address strings are optional reference values. A Nothing
        ''' value is simply not written, so they need no Specified flags.
        ''' </summary>
        Private streetLinesField() As String
        
        Private cityField As String
        
        Private stateOrProvinceCodeField As String
        
        Private postalCodeField As String
        
        Private urbanizationCodeField As String
        
        Private countryCodeField As String
        
        Private countryNameField As String
        
        ''' <summary>
        ''' Holds the value behind Residential. A Boolean defaults to False, so an absent element
        ''' and an explicit False look the same unless ResidentialSpecified is checked.
        ''' </summary>
        Private residentialField As Boolean
        
        Private residentialFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlElement on an array makes the list unwrapped: each line becomes a sibling StreetLines
        ''' element. Three lines give three StreetLines elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("StreetLines")>  _
        Public Property StreetLines() As String()
            Get
                Return Me.streetLinesField
            End Get
            Set
                Me.streetLinesField = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set
                Me.stateOrProvinceCodeField = value
            End Set
        End Property
        
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        Public Property UrbanizationCode() As String
            Get
                Return Me.urbanizationCodeField
            End Get
            Set
                Me.urbanizationCodeField = value
            End Set
        End Property
        
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        Public Property CountryName() As String
            Get
                Return Me.countryNameField
            End Get
            Set
                Me.countryNameField = value
            End Set
        End Property
        
        Public Property Residential() As Boolean
            Get
                Return Me.residentialField
            End Get
            Set
                Me.residentialField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set this to True together with Residential; otherwise neither True nor False is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResidentialSpecified() As Boolean
            Get
                Return Me.residentialFieldSpecified
            End Get
            Set
                Me.residentialFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Partial Public Class SendNotificationsReply
        
        ''' <summary>
        ''' HighestSeverity has no Specified companion, so it is always serialized and reads as the
        ''' enum's zero member when the reply omits it.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' Unwrapped list: each notification appears as its own Notifications element directly
        ''' inside the reply.
        ''' </summary>
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' Holds the value behind DuplicateWaybill. Read it only when DuplicateWaybillSpecified is
        ''' True, since False is also the value when the element was missing.
        ''' </summary>
        Private duplicateWaybillField As Boolean
        
        Private duplicateWaybillFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the value behind MoreDataAvailable. MoreDataAvailableSpecified separates "False
        ''' was sent" from "not sent".
        ''' </summary>
        Private moreDataAvailableField As Boolean
        
        Private moreDataAvailableFieldSpecified As Boolean
        
        ''' <summary>
        ''' Carried back with the reply. Any follow-up request that passes this token on is built by
        ''' the caller.
        ''' </summary>
        Private pagingTokenField As String
        
        ''' <summary>
        ''' Unwrapped list of package records, each serialized as a Packages element holding one
        ''' TrackNotificationPackage.
        ''' </summary>
        Private packagesField() As TrackNotificationPackage
        
        ''' <summary>
        ''' Severity of the worst notification in the reply, stored as sent by the service.
        ''' </summary>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
            End Set
        End Property
        
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        Public Property DuplicateWaybill() As Boolean
            Get
                Return Me.duplicateWaybillField
            End Get
            Set
                Me.duplicateWaybillField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DuplicateWaybillSpecified() As Boolean
            Get
                Return Me.duplicateWaybillFieldSpecified
            End Get
            Set
                Me.duplicateWaybillFieldSpecified = value
            End Set
        End Property
        
        Public Property MoreDataAvailable() As Boolean
            Get
                Return Me.moreDataAvailableField
            End Get
            Set
                Me.moreDataAvailableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MoreDataAvailableSpecified() As Boolean
            Get
                Return Me.moreDataAvailableFieldSpecified
            End Get
            Set
                Me.moreDataAvailableFieldSpecified = value
            End Set
        End Property
        
        Public Property PagingToken() As String
            Get
                Return Me.pagingTokenField
            End Get
            Set
                Me.pagingTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Packages")>  _
        Public Property Packages() As TrackNotificationPackage()
            Get
                Return Me.packagesField
            End Get
            Set
                Me.packagesField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Partial Public Class Notification
        
        ''' <summary>
        ''' One status message returned by the service. Severity is a value type without a Specified
        ''' flag, so it is always present after deserialization.
        ''' </summary>
        Private severityField As NotificationSeverityType
        
        Private sourceField As String
        
        Private codeField As String
        
        Private messageField As String
        
        Private localizedMessageField As String
        
        ''' <summary>
        ''' Parameters that belong with the message text. As an unwrapped array, each one appears as
        ''' a sibling MessageParameters element.
        ''' </summary>
        Private messageParametersField() As NotificationParameter
        
        Public Property Severity() As NotificationSeverityType
            Get
                Return Me.severityField
            End Get
            Set
                Me.severityField = value
            End Set
        End Property
        
        Public Property Source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property
        
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        Public Property LocalizedMessage() As String
            Get
                Return Me.localizedMessageField
            End Get
            Set
                Me.localizedMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty array and Nothing both produce no MessageParameters elements when serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MessageParameters")>  _
        Public Property MessageParameters() As NotificationParameter()
            Get
                Return Me.messageParametersField
            End Get
            Set
                Me.messageParametersField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Partial Public Class NotificationParameter
        
        ''' <summary>
        ''' Name and value pair holding one message parameter, both kept as strings.
        ''' </summary>
        Private idField As String
        
        Private valueField As String
        
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Partial Public Class TransactionDetail
        
        ''' <summary>
        ''' Optional caller-chosen identifier, carried as plain text inside the transaction detail
        ''' element.
        ''' </summary>
        Private customerTransactionIdField As String
        
        ''' <summary>
        ''' Nested element with language and locale codes. When Nothing, the element is left out
        ''' entirely.
        ''' </summary>
        Private localizationField As Localization
        
        Public Property CustomerTransactionId() As String
            Get
                Return Me.customerTransactionIdField
            End Get
            Set
                Me.customerTransactionIdField = value
            End Set
        End Property
        
        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set
                Me.localizationField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Localization
        
        ''' <summary>
        ''' Both codes are free strings. No format is checked here; the values are written exactly
        ''' as they are set.
        ''' </summary>
        Private languageCodeField As String
        
        Private localeCodeField As String
        
        Public Property LanguageCode() As String
            Get
                Return Me.languageCodeField
            End Get
            Set
                Me.languageCodeField = value
            End Set
        End Property
        
        Public Property LocaleCode() As String
            Get
                Return Me.localeCodeField
            End Get
            Set
                Me.localeCodeField = value
            End Set
        End Property
    End Class
    
End Namespace
