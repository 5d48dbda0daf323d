Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace TrackAWBNo

    ''' <summary>
    ''' Every class in this file carries these same five attributes: XmlType places the type in the
    ''' v10 namespace, Serializable admits its fields to runtime serialization, and
    ''' DebuggerStepThrough makes the debugger step over the trivial accessors. VersionId is the
    ''' only class here with a constructor that sets values, and XmlSerializer also runs that
    ''' constructor when reading, so elements missing from incoming XML leave these defaults in
    ''' place.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class VersionId

        Private serviceIdField As String

        Private majorField As Integer

        Private intermediateField As Integer

        Private minorField As Integer

        ''' <summary>
        ''' A VersionId made with New already holds ServiceId "trck" and version 10, 0, 0, so a
        ''' caller can assign it to a request's Version without setting anything. Because Major,
        ''' Intermediate and Minor have no Specified flags, all three are written on every
        ''' serialization, even when they hold 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.serviceIdField = "trck"
            ' The namespace on every XmlType attribute here ends in v10 and this default is 10;
            ' nothing compares the two, so changing one leaves the other unchanged.
            Me.majorField = 10
            Me.intermediateField = 0
            Me.minorField = 0
        End Sub

        ''' <summary>
        ''' ServiceId is a String, so setting it to Nothing drops the element, whereas the three
        ''' Integer parts cannot be dropped that way.
        ''' </summary>
        Public Property ServiceId() As String
            Get
                Return Me.serviceIdField
            End Get
            Set
                Me.serviceIdField = value
            End Set
        End Property

        Public Property Major() As Integer
            Get
                Return Me.majorField
            End Get
            Set
                Me.majorField = value
            End Set
        End Property

        Public Property Intermediate() As Integer
            Get
                Return Me.intermediateField
            End Get
            Set
                Me.intermediateField = value
            End Set
        End Property

        Public Property Minor() As Integer
            Get
                Return Me.minorField
            End Get
            Set
                Me.minorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One addressee of a notification request, reached through EMailNotificationDetail.Recipients,
    ''' where each instance becomes one Recipients element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class EMailNotificationRecipient

        ''' <summary>
        ''' The recipient type value and the Boolean field below act as a pair: the first holds the
        ''' value and the second decides whether it is written. Setting only
        ''' EMailNotificationRecipientType leaves the flag False, so no element is emitted; a value
        ''' is sent only when both are set.
        ''' </summary>
        Private eMailNotificationRecipientTypeField As EMailNotificationRecipientType

        Private eMailNotificationRecipientTypeFieldSpecified As Boolean

        Private eMailAddressField As String

        Private notificationEventsRequestedField() As EMailNotificationEventType

        Private formatField As EMailNotificationFormatType

        Private localizationField As Localization

        ''' <summary>
        ''' The setter does not touch the Specified flag, so assigning a value here has no effect on
        ''' the output until EMailNotificationRecipientTypeSpecified is also set to True.
        ''' </summary>
        Public Property EMailNotificationRecipientType() As EMailNotificationRecipientType
            Get
                Return Me.eMailNotificationRecipientTypeField
            End Get
            Set
                Me.eMailNotificationRecipientTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. The serializer finds it by the name pattern of
        ''' the property name followed by Specified, so renaming either property breaks the pairing
        ''' without a compile error, and the value would then be written every time.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EMailNotificationRecipientTypeSpecified() As Boolean
            Get
                Return Me.eMailNotificationRecipientTypeFieldSpecified
            End Get
            Set
                Me.eMailNotificationRecipientTypeFieldSpecified = value
            End Set
        End Property

        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set
                Me.eMailAddressField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array property writes each entry as its own NotificationEventsRequested
        ''' element directly inside the recipient, with no wrapping element. For example, two
        ''' requested events give two sibling elements in array order, while Nothing and an empty
        ''' array both give none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NotificationEventsRequested")>  _
        Public Property NotificationEventsRequested() As EMailNotificationEventType()
            Get
                Return Me.notificationEventsRequestedField
            End Get
            Set
                ' The setter stores the caller's array reference as it is, so changes the caller
                ' later makes to that array's entries are seen through this property and in any
                ' later serialization.
                Me.notificationEventsRequestedField = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike EMailNotificationRecipientType, Format has no Specified companion, so no flag
        ''' governs whether it is written.
        ''' </summary>
        Public Property Format() As EMailNotificationFormatType
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property

        ''' <summary>
        ''' This is the same Localization type that ClientDetail.Localization uses. If one instance
        ''' is assigned to both, the serializer writes its content separately under each parent.
        ''' </summary>
        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set
                Me.localizationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups an optional personal message with the recipient list;
    ''' SendNotificationsRequest.NotificationDetail is where it attaches to a request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class EMailNotificationDetail

        Private personalMessageField As String

        Private recipientsField() As EMailNotificationRecipient

        Public Property PersonalMessage() As String
            Get
                Return Me.personalMessageField
            End Get
            Set
                Me.personalMessageField = value
            End Set
        End Property

        ''' <summary>
        ''' Recipients are written as repeated sibling Recipients elements in array order, so three
        ''' recipients produce three elements. An empty array or Nothing writes no recipients at
        ''' all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Recipients")>  _
        Public Property Recipients() As EMailNotificationRecipient()
            Get
                Return Me.recipientsField
            End Get
            Set
                Me.recipientsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The first four members form the header block that SignatureProofOfDeliveryFaxRequest also
    ''' carries, with the same types in the same order. The remaining members identify the shipment,
    ''' optionally narrow it by piece mode and ship date range, and describe the sender and who is
    ''' notified.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class SendNotificationsRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        ''' <summary>
        ''' Version is not filled automatically: a new request has Version Nothing, and so writes no
        ''' version element, until a VersionId is assigned. The VersionId constructor then supplies
        ''' the defaults.
        ''' </summary>
        Private versionField As VersionId

        Private trackingNumberField As String

        ''' <summary>
        ''' MultiPiece and its flag work together. With MultiPieceSpecified False, the element is
        ''' omitted whatever MultiPiece holds. To send an explicit false, set MultiPiece to False
        ''' and MultiPieceSpecified to True.
        ''' </summary>
        Private multiPieceField As Boolean

        Private multiPieceFieldSpecified As Boolean

        Private pagingTokenField As String

        Private trackingNumberUniqueIdField As String

        ''' <summary>
        ''' The range's begin and end each have their own flag, so either can be sent alone. Nothing
        ''' here checks that the begin comes before the end.
        ''' </summary>
        Private shipDateRangeBeginField As Date

        Private shipDateRangeBeginFieldSpecified As Boolean

        Private shipDateRangeEndField As Date

        Private shipDateRangeEndFieldSpecified As Boolean

        Private senderEMailAddressField As String

        Private senderContactNameField As String

        Private notificationDetailField As EMailNotificationDetail

        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set
                Me.clientDetailField = value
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

        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property

        Public Property MultiPiece() As Boolean
            Get
                Return Me.multiPieceField
            End Get
            Set
                Me.multiPieceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MultiPieceSpecified() As Boolean
            Get
                Return Me.multiPieceFieldSpecified
            End Get
            Set
                Me.multiPieceFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' PagingToken is a String with no flag: Nothing omits it, and any other value, including
        ''' an empty string, is written as it is.
        ''' </summary>
        Public Property PagingToken() As String
            Get
                Return Me.pagingTokenField
            End Get
            Set
                Me.pagingTokenField = value
            End Set
        End Property

        Public Property TrackingNumberUniqueId() As String
            Get
                Return Me.trackingNumberUniqueIdField
            End Get
            Set
                Me.trackingNumberUniqueIdField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType "date" writes only the calendar date, so any time of day in the Date value is
        ''' dropped on output, and a value read back holds midnight. The value is still written only
        ''' when ShipDateRangeBeginSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ShipDateRangeBegin() As Date
            Get
                Return Me.shipDateRangeBeginField
            End Get
            Set
                Me.shipDateRangeBeginField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipDateRangeBeginSpecified() As Boolean
            Get
                Return Me.shipDateRangeBeginFieldSpecified
            End Get
            Set
                Me.shipDateRangeBeginFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Same date-only rule as ShipDateRangeBegin: the time of day is discarded, and the value
        ''' is written only when ShipDateRangeEndSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ShipDateRangeEnd() As Date
            Get
                Return Me.shipDateRangeEndField
            End Get
            Set
                Me.shipDateRangeEndField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipDateRangeEndSpecified() As Boolean
            Get
                Return Me.shipDateRangeEndFieldSpecified
            End Get
            Set
                Me.shipDateRangeEndFieldSpecified = value
            End Set
        End Property

        Public Property SenderEMailAddress() As String
            Get
                Return Me.senderEMailAddressField
            End Get
            Set
                Me.senderEMailAddressField = value
            End Set
        End Property

        Public Property SenderContactName() As String
            Get
                Return Me.senderContactNameField
            End Get
            Set
                Me.senderContactNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting NotificationDetail to Nothing omits the whole element, including its personal
        ''' message and every recipient.
        ''' </summary>
        Public Property NotificationDetail() As EMailNotificationDetail
            Get
                Return Me.notificationDetailField
            End Get
            Set
                Me.notificationDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' All four members are reference types, so none needs a Specified flag; any member left
    ''' Nothing is simply left out of the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class ClientDetail

        Private accountNumberField As String

        Private meterNumberField As String

        Private integratorIdField As String

        Private localizationField As Localization

        ''' <summary>
        ''' Account and meter numbers are held as String rather than numbers, so leading zeros
        ''' survive and no numeric check is made.
        ''' </summary>
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property

        Public Property MeterNumber() As String
            Get
                Return Me.meterNumberField
            End Get
            Set
                Me.meterNumberField = value
            End Set
        End Property

        Public Property IntegratorId() As String
            Get
                Return Me.integratorIdField
            End Get
            Set
                Me.integratorIdField = value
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

    ''' <summary>
    ''' The reply to SignatureProofOfDeliveryFaxRequest, echoing the transaction and version header
    ''' types of the request and adding a severity, a notification list and a fax confirmation
    ''' number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class SignatureProofOfDeliveryFaxReply

        ''' <summary>
        ''' HighestSeverity has no Specified companion, unlike the optional value members elsewhere
        ''' in this file.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType

        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        Private faxConfirmationNumberField As String

        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property

        ''' <summary>
        ''' Notifications arrive as repeated sibling elements, and each becomes one array entry in
        ''' document order.
        ''' </summary>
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

        ''' <summary>
        ''' The confirmation number is kept as text exactly as it appears in the XML; nothing parses
        ''' it.
        ''' </summary>
        Public Property FaxConfirmationNumber() As String
            Get
                Return Me.faxConfirmationNumberField
            End Get
            Set
                Me.faxConfirmationNumberField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Orders a proof-of-delivery fax: after the shared header, it names the shipment through
    ''' QualifiedTrackingNumber, adds optional comment text, and gives the sender and recipient as
    ''' two members of the same ContactAndAddress type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class SignatureProofOfDeliveryFaxRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        Private qualifiedTrackingNumberField As QualifiedTrackingNumber

        Private additionalCommentsField As String

        ''' <summary>
        ''' FaxSender and FaxRecipient share a type. Assigning the same instance to both writes
        ''' identical content under both elements, and later edits to that instance change both.
        ''' </summary>
        Private faxSenderField As ContactAndAddress

        Private faxRecipientField As ContactAndAddress

        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set
                Me.clientDetailField = value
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

        Public Property QualifiedTrackingNumber() As QualifiedTrackingNumber
            Get
                Return Me.qualifiedTrackingNumberField
            End Get
            Set
                Me.qualifiedTrackingNumberField = value
            End Set
        End Property

        Public Property AdditionalComments() As String
            Get
                Return Me.additionalCommentsField
            End Get
            Set
                Me.additionalCommentsField = value
            End Set
        End Property

        Public Property FaxSender() As ContactAndAddress
            Get
                Return Me.faxSenderField
            End Get
            Set
                Me.faxSenderField = value
            End Set
        End Property

        Public Property FaxRecipient() As ContactAndAddress
            Get
                Return Me.faxRecipientField
            End Get
            Set
                Me.faxRecipientField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a Contact with an Address. Either may be Nothing and is then omitted without affecting
    ''' the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class ContactAndAddress

        Private contactField As Contact

        Private addressField As Address

        Public Property Contact() As Contact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property

        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Every member is a String, so none needs a Specified flag, and each member left Nothing is
    ''' omitted. Phone, fax and pager numbers are stored as text with no format check, so leading
    ''' zeros, spaces and symbols are kept as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class Contact

        Private personNameField As String

        Private titleField As String

        Private companyNameField As String

        Private phoneNumberField As String

        Private phoneExtensionField As String

        Private tollFreePhoneNumberField As String

        Private pagerNumberField As String

        Private faxNumberField As String

        Private eMailAddressField As String

        Public Property PersonName() As String
            Get
                Return Me.personNameField
            End Get
            Set
                Me.personNameField = value
            End Set
        End Property

        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property

        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property

        ''' <summary>
        ''' PhoneNumber and PhoneExtension are separate elements, and nothing here joins them, so an
        ''' extension written into PhoneNumber stays there as text.
        ''' </summary>
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property

        Public Property PhoneExtension() As String
            Get
                Return Me.phoneExtensionField
            End Get
            Set
                Me.phoneExtensionField = value
            End Set
        End Property

        Public Property TollFreePhoneNumber() As String
            Get
                Return Me.tollFreePhoneNumberField
            End Get
            Set
                Me.tollFreePhoneNumberField = value
            End Set
        End Property

        Public Property PagerNumber() As String
            Get
                Return Me.pagerNumberField
            End Get
            Set
                Me.pagerNumberField = value
            End Set
        End Property

        Public Property FaxNumber() As String
            Get
                Return Me.faxNumberField
            End Get
            Set
                Me.faxNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Contact's EMailAddress is a plain String, just like
        ''' EMailNotificationRecipient.EMailAddress, and is not checked for format.
        ''' </summary>
        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set
                Me.eMailAddressField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a delivery option with its eligibility. Both are optional through flags, and an unset
    ''' field holds its type's default, so a reader has to check OptionSpecified and
    ''' EligibilitySpecified to tell a sent value from that default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class DeliveryOptionEligibilityDetail

        Private optionField As DeliveryOptionType

        Private optionFieldSpecified As Boolean

        Private eligibilityField As EligibilityType

        Private eligibilityFieldSpecified As Boolean

        ''' <summary>
        ''' The brackets escape the keyword Option so it can be used as a property name; they do not
        ''' appear in the XML, where the element is named Option.
        ''' </summary>
        Public Property [Option]() As DeliveryOptionType
            Get
                Return Me.optionField
            End Get
            Set
                Me.optionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OptionSpecified() As Boolean
            Get
                Return Me.optionFieldSpecified
            End Get
            Set
                Me.optionFieldSpecified = value
            End Set
        End Property

        Public Property Eligibility() As EligibilityType
            Get
                Return Me.eligibilityField
            End Get
            Set
                Me.eligibilityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EligibilitySpecified() As Boolean
            Get
                Return Me.eligibilityFieldSpecified
            End Get
            Set
                Me.eligibilityFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A status record with a piece count, an optional timestamp and status text; none of its
    ''' members affects any other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackSplitShipmentPart

        Private pieceCountField As String

        Private timestampField As Date

        Private timestampFieldSpecified As Boolean

        Private statusCodeField As String

        Private statusDescriptionField As String

        ''' <summary>
        ''' PieceCount is a String tagged with the XML positiveInteger type. The property accepts
        ''' any text, so values such as "0", "-1" or "" are stored unchanged with no range check
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property PieceCount() As String
            Get
                Return Me.pieceCountField
            End Get
            Set
                Me.pieceCountField = value
            End Set
        End Property

        ''' <summary>
        ''' Timestamp has no DataType attribute, so unlike ShipDateRangeBegin it keeps its time of
        ''' day when written. It is written only when TimestampSpecified is True.
        ''' </summary>
        Public Property Timestamp() As Date
            Get
                Return Me.timestampField
            End Get
            Set
                Me.timestampField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TimestampSpecified() As Boolean
            Get
                Return Me.timestampFieldSpecified
            End Get
            Set
                Me.timestampFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' StatusCode and StatusDescription are independent strings; nothing here links a code to
        ''' its description.
        ''' </summary>
        Public Property StatusCode() As String
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property

        Public Property StatusDescription() As String
            Get
                Return Me.statusDescriptionField
            End Get
            Set
                Me.statusDescriptionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries signature image bytes together with any notifications returned about that image.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class SignatureImageDetail

        Private imageField() As Byte

        Private notificationsField() As Notification

        ''' <summary>
        ''' DataType "base64Binary" writes the byte array as base64 text, four characters for each
        ''' started group of three bytes. For example, 3 bytes become 4 characters and 4 bytes
        ''' become 8 with padding. Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Image() As Byte()
            Get
                Return Me.imageField
            End Get
            Set
                ' The setter keeps the caller's array itself, so changing its bytes afterward
                ' changes what this object later serializes.
                Me.imageField = value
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
    End Class

    ''' <summary>
    ''' A piece count tied to an optional location type, plus description text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class PieceCountVerificationDetail

        Private countLocationTypeField As PieceCountLocationType

        Private countLocationTypeFieldSpecified As Boolean

        Private countField As String

        Private descriptionField As String

        Public Property CountLocationType() As PieceCountLocationType
            Get
                Return Me.countLocationTypeField
            End Get
            Set
                Me.countLocationTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CountLocationTypeSpecified() As Boolean
            Get
                Return Me.countLocationTypeFieldSpecified
            End Get
            Set
                Me.countLocationTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Count uses nonNegativeInteger, so "0" is a legitimate value here, unlike PieceCount's
        ''' positiveInteger. Either way the String property itself performs no check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Both ends of the range are plain strings. No time parsing or ordering check happens here, so
    ''' the format and order are whatever the caller supplies or the XML contains.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class LocalTimeRange

        Private beginsField As String

        Private endsField As String

        Public Property Begins() As String
            Get
                Return Me.beginsField
            End Get
            Set
                Me.beginsField = value
            End Set
        End Property

        Public Property Ends() As String
            Get
                Return Me.endsField
            End Get
            Set
                Me.endsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One appointment window: an optional window type governed by TypeSpecified, a LocalTimeRange
    ''' and a description.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class AppointmentTimeDetail

        Private typeField As AppointmentWindowType

        Private typeFieldSpecified As Boolean

        Private windowField As LocalTimeRange

        Private descriptionField As String

        ''' <summary>
        ''' The brackets escape Type, a Visual Basic keyword; the XML element is still named Type.
        ''' </summary>
        Public Property [Type]() As AppointmentWindowType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Window is a reference, so Nothing omits the whole range, while a LocalTimeRange with
        ''' only Begins set writes only that element.
        ''' </summary>
        Public Property Window() As LocalTimeRange
            Get
                Return Me.windowField
            End Get
            Set
                Me.windowField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One appointment date with zero or more time windows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class AppointmentDetail

        Private dateField As Date

        Private dateFieldSpecified As Boolean

        Private windowDetailsField() As AppointmentTimeDetail

        ''' <summary>
        ''' The brackets escape Date, which is also the name of the property's own type. DataType
        ''' "date" drops the time of day, and the value is written only when DateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set
                Me.dateFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Windows are written as repeated WindowDetails siblings in array order; Nothing or an
        ''' empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("WindowDetails")>  _
        Public Property WindowDetails() As AppointmentTimeDetail()
            Get
                Return Me.windowDetailsField
            End Get
            Set
                Me.windowDetailsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A status code and the time it was created, each optional on its own through its own flag, so
    ''' either can be present without the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class SpecialInstructionStatusDetail

        Private statusField As SpecialInstructionsStatusCode

        Private statusFieldSpecified As Boolean

        Private statusCreateTimeField As Date

        Private statusCreateTimeFieldSpecified As Boolean

        Public Property Status() As SpecialInstructionsStatusCode
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StatusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                Me.statusFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' StatusCreateTime has no DataType, so its full date and time are written, but only when
        ''' StatusCreateTimeSpecified is True.
        ''' </summary>
        Public Property StatusCreateTime() As Date
            Get
                Return Me.statusCreateTimeField
            End Get
            Set
                Me.statusCreateTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StatusCreateTimeSpecified() As Boolean
            Get
                Return Me.statusCreateTimeFieldSpecified
            End Get
            Set
                Me.statusCreateTimeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The top of the appointment chain: it links a description, a delivery option, a status
    ''' detail, two timestamps and a requested appointment, and each value-type member carries its
    ''' own Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackSpecialInstruction

        Private descriptionField As String

        Private deliveryOptionField As TrackDeliveryOptionType

        Private deliveryOptionFieldSpecified As Boolean

        Private statusDetailField As SpecialInstructionStatusDetail

        Private originalEstimatedDeliveryTimestampField As Date

        Private originalEstimatedDeliveryTimestampFieldSpecified As Boolean

        Private originalRequestTimeField As Date

        Private originalRequestTimeFieldSpecified As Boolean

        Private requestedAppointmentTimeField As AppointmentDetail

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        Public Property DeliveryOption() As TrackDeliveryOptionType
            Get
                Return Me.deliveryOptionField
            End Get
            Set
                Me.deliveryOptionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryOptionSpecified() As Boolean
            Get
                Return Me.deliveryOptionFieldSpecified
            End Get
            Set
                Me.deliveryOptionFieldSpecified = value
            End Set
        End Property

        Public Property StatusDetail() As SpecialInstructionStatusDetail
            Get
                Return Me.statusDetailField
            End Get
            Set
                Me.statusDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' The original estimated delivery timestamp and the original request time have separate
        ''' flags, so setting one never causes the other to be written.
        ''' </summary>
        Public Property OriginalEstimatedDeliveryTimestamp() As Date
            Get
                Return Me.originalEstimatedDeliveryTimestampField
            End Get
            Set
                Me.originalEstimatedDeliveryTimestampField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OriginalEstimatedDeliveryTimestampSpecified() As Boolean
            Get
                Return Me.originalEstimatedDeliveryTimestampFieldSpecified
            End Get
            Set
                Me.originalEstimatedDeliveryTimestampFieldSpecified = value
            End Set
        End Property

        Public Property OriginalRequestTime() As Date
            Get
                Return Me.originalRequestTimeField
            End Get
            Set
                Me.originalRequestTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OriginalRequestTimeSpecified() As Boolean
            Get
                Return Me.originalRequestTimeFieldSpecified
            End Get
            Set
                Me.originalRequestTimeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A reference member without a flag: Nothing omits the whole appointment subtree,
        ''' including its date and windows.
        ''' </summary>
        Public Property RequestedAppointmentTime() As AppointmentDetail
            Get
                Return Me.requestedAppointmentTimeField
            End Get
            Set
                Me.requestedAppointmentTimeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A decimal amount with its unit, each behind its own flag. Value 0 with ValueSpecified True
    ''' writes a zero distance, while ValueSpecified False writes nothing, so the flag is the only
    ''' thing that tells zero from a missing value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class Distance

        Private valueField As Decimal

        Private valueFieldSpecified As Boolean

        Private unitsField As DistanceUnits

        Private unitsFieldSpecified As Boolean

        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside a Set accessor, the lowercase value is the implicit setter parameter,
                ' which hides this property's own name Value in case-insensitive Visual Basic, so
                ' this line stores the incoming decimal rather than reading the property.
                Me.valueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set
                Me.valueFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Units can be sent without Value, or Value without Units, because the two flags are
        ''' independent and nothing enforces that they appear together.
        ''' </summary>
        Public Property Units() As DistanceUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set
                Me.unitsFieldSpecified = value
            End Set
        End Property
    End Class
End Namespace
