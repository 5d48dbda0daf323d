' Holds the XML-serializable data classes for a shipping web service's ship messages: two delete
' requests, two reply shapes, and the objects nested inside a completed shipment reply.
' XmlSerializer builds these objects from incoming XML and writes them back out, and the
' properties hold no logic, so data reaches them only by deserialization or by a caller's setters.
' A reply carries severity, notifications, transaction and version data. ProcessShipmentReply then
' nests CompletedShipmentDetail, which nests ShipmentOperationalDetail, CompletedTagDetail and
' CompletedSmartPostDetail. The one shared rule is that each optional value-typed element is
' paired with an XmlIgnore'd Specified flag, which callers must set together with the value.
Namespace GenerateAWBNo
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class PriorityAlertDetail
        
        ''' <summary>
        ''' PriorityAlertDetail pairs a list of enhancement types with free-text content lines.
        ''' Because this array has an XmlElement attribute and no XmlArray attribute, each entry is
        ''' written as a separate sibling EnhancementTypes element, with no wrapper around the list.
        ''' Each enum entry is written as its member name, or as the name given to that member by an
        ''' XmlEnum attribute on the enum.
        ''' </summary>
        Private enhancementTypesField() As PriorityAlertEnhancementType
        
        ''' <summary>
        ''' Each string here becomes its own Content element, in array order, so the position of
        ''' each line is kept across a write and a read.
        ''' </summary>
        Private contentField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("EnhancementTypes")>  _
        Public Property EnhancementTypes() As PriorityAlertEnhancementType()
            Get
                ' Hands back the stored array itself and not a copy, so a caller that changes an
                ' element also changes what this object will serialize.
                Return Me.enhancementTypesField
            End Get
            Set
                ' Nothing is accepted and is the starting value, in which case no EnhancementTypes
                ' elements are written; code that reads this property must allow for Nothing.
                Me.enhancementTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Content")>  _
        Public Property Content() As String()
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class AlcoholDetail
        
        ''' <summary>
        ''' AlcoholDetail holds one optional enum. Because an enum is a value type and can never be
        ''' Nothing, the separate flag below is what records whether the element exists at all.
        ''' </summary>
        Private recipientTypeField As AlcoholRecipientType
        
        ''' <summary>
        ''' On read, XmlSerializer sets this to True only when a RecipientType element was present.
        ''' On write, the element is emitted only when this is True. For example, a default
        ''' RecipientType with the flag False means "no element" and not "first enum member".
        ''' </summary>
        Private recipientTypeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property RecipientType() As AlcoholRecipientType
            Get
                Return Me.recipientTypeField
            End Get
            Set
                ' Storing a value here does not raise the flag. A caller must also set
                ' RecipientTypeSpecified to True, or the value is silently left out of the XML.
                Me.recipientTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RecipientTypeSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML, so it acts only as a presence
                ' marker for RecipientType.
                Return Me.recipientTypeFieldSpecified
            End Get
            Set
                Me.recipientTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ContentRecord
        
        ''' <summary>
        ''' ContentRecord holds four text values for one content line. With no XmlElement names
        ''' given, each element takes its property name, so renaming a property changes the XML
        ''' element name and breaks matching with the schema. A string left as Nothing produces no
        ''' element.
        ''' </summary>
        Private partNumberField As String
        
        Private itemNumberField As String
        
        ''' <summary>
        ''' The schema type is nonNegativeInteger, but the value is kept as text and nothing in this
        ''' class parses or range-checks it. "12" and "-3" are both stored unchanged, so any numeric
        ''' use needs its own conversion and checks.
        ''' </summary>
        Private receivedQuantityField As String
        
        Private descriptionField As String
        
        '''<remarks/>
        Public Property PartNumber() As String
            Get
                Return Me.partNumberField
            End Get
            Set
                Me.partNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemNumber() As String
            Get
                Return Me.itemNumberField
            End Get
            Set
                Me.itemNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property ReceivedQuantity() As String
            Get
                ' Gives back the raw text exactly as read, with no trimming or number conversion,
                ' so leading zeros such as "007" remain.
                Return Me.receivedQuantityField
            End Get
            Set
                Me.receivedQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                ' Description has no length or content rules in this class. Whatever text is set
                ' is written as-is, with XML escaping done by the serializer.
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class DeleteShipmentRequest
        
        ''' <summary>
        ''' DeleteShipmentRequest asks for a shipment to be deleted. It starts with the same four
        ''' members as DeleteTagRequest (authentication, client, transaction, version), and these
        ''' are followed by the shipment's timestamp, its tracking id and a deletion control choice.
        ''' The object-typed members are written only when set, because Nothing produces no element.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' No DataType is given, so this is written as a full xsd:dateTime that includes both the
        ''' date and the time of day. This differs from the date-only DispatchDate fields elsewhere
        ''' in this namespace.
        ''' </summary>
        Private shipTimestampField As Date
        
        ''' <summary>
        ''' Date cannot be Nothing, so this flag alone decides whether ShipTimestamp is emitted. A
        ''' new request has the flag False, and then no timestamp is sent, even though ShipTimestamp
        ''' holds Date.MinValue.
        ''' </summary>
        Private shipTimestampFieldSpecified As Boolean
        
        Private trackingIdField As TrackingId
        
        ''' <summary>
        ''' DeletionControl has no Specified partner, so it is always written. If a caller never
        ''' sets it, the enum's zero-valued member goes out, and there is no way to send the request
        ''' without it.
        ''' </summary>
        Private deletionControlField As DeletionControlType
        
        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set
                Me.webAuthenticationDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set
                Me.clientDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipTimestamp() As Date
            Get
                Return Me.shipTimestampField
            End Get
            Set
                ' Setting a timestamp here has no effect on the XML until ShipTimestampSpecified
                ' is also set to True.
                Me.shipTimestampField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipTimestampSpecified() As Boolean
            Get
                Return Me.shipTimestampFieldSpecified
            End Get
            Set
                Me.shipTimestampFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set
                ' TrackingId is a reference type, so a Nothing value just drops the element and
                ' needs no flag.
                Me.trackingIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeletionControl() As DeletionControlType
            Get
                Return Me.deletionControlField
            End Get
            Set
                ' Any value of the enum type can be stored here. The class does not check that the
                ' chosen member suits the shipment.
                Me.deletionControlField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShipmentReply
        
        ''' <summary>
        ''' ShipmentReply is the general reply shape: an overall severity, zero or more
        ''' notifications, and echoed transaction and version data. HighestSeverity has no Specified
        ''' flag, so if the XML lacks it, deserialization leaves the enum's zero member, and this
        ''' cannot be told apart from a reply that really sent that value.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' The notifications are written as flattened, repeated Notifications elements. A reply
        ''' with none leaves this array as Nothing, so loops over it must check for Nothing first.
        ''' </summary>
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                ' The array is shared with the caller and not copied, so sorting or editing it in
                ' place changes the reply object.
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class Notification
        
        ''' <summary>
        ''' Notification describes one message in a reply: a severity, the source and code strings,
        ''' a plain and a localized message text, and the parameters that fill in the message. Every
        ''' string is optional and stays Nothing when absent. Severity, like HighestSeverity, has no
        ''' presence flag.
        ''' </summary>
        Private severityField As NotificationSeverityType
        
        ''' <summary>
        ''' Source is kept as opaque text. Nothing here relates it to the Code value or validates
        ''' it.
        ''' </summary>
        Private sourceField As String
        
        ''' <summary>
        ''' Code is stored as a string and not a number, so comparisons against it must be string
        ''' comparisons, and any leading zeros are kept.
        ''' </summary>
        Private codeField As String
        
        Private messageField As String
        
        Private localizedMessageField As String
        
        ''' <summary>
        ''' The message parameters are written as flattened, repeated MessageParameters elements,
        ''' each of which is an Id and Value pair. The array order follows document order, and no
        ''' uniqueness of Id is enforced, so two entries with the same Id can both be present.
        ''' </summary>
        Private messageParametersField() As NotificationParameter
        
        '''<remarks/>
        Public Property Severity() As NotificationSeverityType
            Get
                Return Me.severityField
            End Get
            Set
                ' Defaults to the enum's zero member when the element is absent, because the field
                ' is a value type with no Specified flag.
                Me.severityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LocalizedMessage() As String
            Get
                ' LocalizedMessage and Message are independent. Either one, both, or neither may
                ' be set, and no fallback from one to the other happens in this class.
                Return Me.localizedMessageField
            End Get
            Set
                Me.localizedMessageField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class NotificationParameter
        
        ''' <summary>
        ''' NotificationParameter is a single name and value pair with both parts kept as text.
        ''' Neither is required by this class, so either may be Nothing after reading.
        ''' </summary>
        Private idField As String
        
        Private valueField As String
        
        '''<remarks/>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Value() As String
            Get
                ' The value comes back as raw text. Any typed interpretation, such as a number or
                ' a date, is left to the caller.
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class DeleteTagRequest
        
        ''' <summary>
        ''' DeleteTagRequest asks for a tag to be deleted. After the shared authentication, client,
        ''' transaction and version headers, it carries where and when the tag was dispatched, a
        ''' payment block, and a confirmation number identifying the tag.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' DispatchLocationId is text with no format check, and it is omitted from the XML when
        ''' left as Nothing.
        ''' </summary>
        Private dispatchLocationIdField As String
        
        ''' <summary>
        ''' DataType date makes the serializer write only the calendar day. A value holding 15:30 on
        ''' some day goes out as that day alone, and it reads back at midnight, so the time of day
        ''' is lost in a round trip.
        ''' </summary>
        Private dispatchDateField As Date
        
        ''' <summary>
        ''' This flag must be True for DispatchDate to be sent. It is False on a new object, so an
        ''' assigned date is dropped unless the flag is raised as well.
        ''' </summary>
        Private dispatchDateFieldSpecified As Boolean
        
        Private paymentField As Payment
        
        ''' <summary>
        ''' ConfirmationNumber is a string, so formatting such as leading zeros is kept exactly as
        ''' supplied.
        ''' </summary>
        Private confirmationNumberField As String
        
        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set
                Me.webAuthenticationDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set
                Me.clientDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DispatchLocationId() As String
            Get
                Return Me.dispatchLocationIdField
            End Get
            Set
                Me.dispatchLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property DispatchDate() As Date
            Get
                Return Me.dispatchDateField
            End Get
            Set
                ' The setter does not strip the time part. Any time component is simply not
                ' written, because of the date DataType above.
                Me.dispatchDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DispatchDateSpecified() As Boolean
            Get
                Return Me.dispatchDateFieldSpecified
            End Get
            Set
                Me.dispatchDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Payment() As Payment
            Get
                Return Me.paymentField
            End Get
            Set
                ' Payment is a reference type, so Nothing omits the whole payment element.
                Me.paymentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ConfirmationNumber() As String
            Get
                Return Me.confirmationNumberField
            End Get
            Set
                Me.confirmationNumberField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ProcessShipmentReply
        
        ''' <summary>
        ''' ProcessShipmentReply is the reply to a ship request. It repeats the four members of
        ''' ShipmentReply in the same order, which keeps the element sequence identical, and then
        ''' adds a job id, the completed shipment detail and any error labels. Code that checks
        ''' results usually reads HighestSeverity and Notifications before trusting
        ''' CompletedShipmentDetail.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' Notifications are flattened, repeated elements. Nothing means the reply carried none.
        ''' </summary>
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' JobId is plain text. It is Nothing when the element is absent.
        ''' </summary>
        Private jobIdField As String
        
        ''' <summary>
        ''' This is the root of the nested result tree. It stays Nothing when the reply has no such
        ''' element, so every path into it, such as
        ''' CompletedShipmentDetail.OperationalDetail.DeliveryDate, needs Nothing checks at each
        ''' level.
        ''' </summary>
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        ''' <summary>
        ''' The error labels are written as flattened, repeated ErrorLabels elements of
        ''' ShippingDocument. This array and CompletedShipmentDetail are independent, so both,
        ''' either or neither may be filled.
        ''' </summary>
        Private errorLabelsField() As ShippingDocument
        
        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                ' If the element was missing, this holds the enum's zero member, as with
                ' ShipmentReply.HighestSeverity.
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                ' The getter hands out the live nested object. Changes made through it affect this
                ' reply directly.
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CompletedShipmentDetail
        
        ''' <summary>
        ''' CompletedShipmentDetail gathers the outcome of a processed shipment: its carrier and
        ''' tracking identity, descriptions, operational routing data, optional feature-specific
        ''' details (tag, smart post, hazardous, hold-at-location, electronic documents, COD),
        ''' ratings, documents, associated shipments, and per-package results. Only UsDomestic and
        ''' CarrierCode are value types, and both have Specified partners. All other members are
        ''' objects or arrays that are absent when Nothing.
        ''' </summary>
        Private usDomesticField As Boolean
        
        ''' <summary>
        ''' UsDomestic is a three-state value through this flag: absent (flag False), explicitly
        ''' True, or explicitly False. Reading UsDomestic alone turns "absent" into False.
        ''' </summary>
        Private usDomesticFieldSpecified As Boolean
        
        ''' <summary>
        ''' The carrier is an enum, so it is written by enum member name. It is sent only when
        ''' CarrierCodeSpecified is True.
        ''' </summary>
        Private carrierCodeField As CarrierCodeType
        
        Private carrierCodeFieldSpecified As Boolean
        
        ''' <summary>
        ''' MasterTrackingId is a single TrackingId for the shipment as a whole. The per-package
        ''' results are kept apart in CompletedPackageDetails.
        ''' </summary>
        Private masterTrackingIdField As TrackingId
        
        ''' <summary>
        ''' ServiceTypeDescription and PackagingDescription are display text only. Nothing in these
        ''' classes maps them back to codes.
        ''' </summary>
        Private serviceTypeDescriptionField As String
        
        Private packagingDescriptionField As String
        
        ''' <summary>
        ''' This holds the routing and timing details described by ShipmentOperationalDetail. It is
        ''' Nothing when the reply omits them.
        ''' </summary>
        Private operationalDetailField As ShipmentOperationalDetail
        
        ''' <summary>
        ''' Unlike the other arrays in this file, this one has XmlArrayItem and no XmlElement, so
        ''' the list sits inside a single AccessDetail wrapper element with one AccessorDetails
        ''' child per entry. Nothing omits the wrapper entirely, while an empty array writes an
        ''' empty wrapper. IsNullable False keeps a Nothing entry from being written as a nil item.
        ''' </summary>
        Private accessDetailField() As PendingShipmentAccessorDetail
        
        Private tagDetailField As CompletedTagDetail
        
        Private smartPostDetailField As CompletedSmartPostDetail
        
        Private hazardousShipmentDetailField As CompletedHazardousShipmentDetail
        
        ''' <summary>
        ''' ShipmentRating is a single object. It is Nothing when the reply carries no rating data.
        ''' </summary>
        Private shipmentRatingField As ShipmentRating
        
        Private completedHoldAtLocationDetailField As CompletedHoldAtLocationDetail
        
        ''' <summary>
        ''' ExportComplianceStatement is free text with no format rules in this class.
        ''' </summary>
        Private exportComplianceStatementField As String
        
        Private completedEtdDetailField As CompletedEtdDetail
        
        ''' <summary>
        ''' Each document is a separate ShipmentDocuments element with no wrapper. This is the same
        ''' flattened layout as ErrorLabels, which uses the same ShippingDocument type.
        ''' </summary>
        Private shipmentDocumentsField() As ShippingDocument
        
        ''' <summary>
        ''' The associated shipments are written as flattened, repeated elements. The order is kept
        ''' from the XML, and no link to MasterTrackingId is checked here.
        ''' </summary>
        Private associatedShipmentsField() As AssociatedShipmentDetail
        
        Private completedCodDetailField As CompletedCodDetail
        
        ''' <summary>
        ''' There is one entry per package result, as repeated CompletedPackageDetails elements. The
        ''' array length is whatever the reply contained, and nothing ties it to any package count
        ''' elsewhere.
        ''' </summary>
        Private completedPackageDetailsField() As CompletedPackageDetail
        
        '''<remarks/>
        Public Property UsDomestic() As Boolean
            Get
                Return Me.usDomesticField
            End Get
            Set
                ' Assigning True or False here does not mark it present. UsDomesticSpecified must
                ' be set too, or the element is left out.
                Me.usDomesticField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UsDomesticSpecified() As Boolean
            Get
                Return Me.usDomesticFieldSpecified
            End Get
            Set
                Me.usDomesticFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CarrierCode() As CarrierCodeType
            Get
                Return Me.carrierCodeField
            End Get
            Set
                Me.carrierCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CarrierCodeSpecified() As Boolean
            Get
                Return Me.carrierCodeFieldSpecified
            End Get
            Set
                Me.carrierCodeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MasterTrackingId() As TrackingId
            Get
                Return Me.masterTrackingIdField
            End Get
            Set
                Me.masterTrackingIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceTypeDescription() As String
            Get
                Return Me.serviceTypeDescriptionField
            End Get
            Set
                Me.serviceTypeDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackagingDescription() As String
            Get
                Return Me.packagingDescriptionField
            End Get
            Set
                Me.packagingDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OperationalDetail() As ShipmentOperationalDetail
            Get
                Return Me.operationalDetailField
            End Get
            Set
                Me.operationalDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("AccessorDetails", IsNullable:=false)>  _
        Public Property AccessDetail() As PendingShipmentAccessorDetail()
            Get
                ' Returns the array without the wrapper. The wrapper exists only in the XML, so
                ' code sees a plain array or Nothing.
                Return Me.accessDetailField
            End Get
            Set
                Me.accessDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagDetail() As CompletedTagDetail
            Get
                Return Me.tagDetailField
            End Get
            Set
                Me.tagDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SmartPostDetail() As CompletedSmartPostDetail
            Get
                Return Me.smartPostDetailField
            End Get
            Set
                Me.smartPostDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HazardousShipmentDetail() As CompletedHazardousShipmentDetail
            Get
                Return Me.hazardousShipmentDetailField
            End Get
            Set
                Me.hazardousShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipmentRating() As ShipmentRating
            Get
                Return Me.shipmentRatingField
            End Get
            Set
                Me.shipmentRatingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedHoldAtLocationDetail() As CompletedHoldAtLocationDetail
            Get
                Return Me.completedHoldAtLocationDetailField
            End Get
            Set
                Me.completedHoldAtLocationDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExportComplianceStatement() As String
            Get
                Return Me.exportComplianceStatementField
            End Get
            Set
                Me.exportComplianceStatementField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedEtdDetail() As CompletedEtdDetail
            Get
                Return Me.completedEtdDetailField
            End Get
            Set
                Me.completedEtdDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ShipmentDocuments")>  _
        Public Property ShipmentDocuments() As ShippingDocument()
            Get
                Return Me.shipmentDocumentsField
            End Get
            Set
                Me.shipmentDocumentsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AssociatedShipments")>  _
        Public Property AssociatedShipments() As AssociatedShipmentDetail()
            Get
                Return Me.associatedShipmentsField
            End Get
            Set
                Me.associatedShipmentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedCodDetail() As CompletedCodDetail
            Get
                Return Me.completedCodDetailField
            End Get
            Set
                Me.completedCodDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CompletedPackageDetails")>  _
        Public Property CompletedPackageDetails() As CompletedPackageDetail()
            Get
                Return Me.completedPackageDetailsField
            End Get
            Set
                Me.completedPackageDetailsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShipmentOperationalDetail
        
        ''' <summary>
        ''' ShipmentOperationalDetail carries routing and timing data for a shipment: location ids
        ''' and numbers, service areas, expected delivery and commit dates and days, transit times,
        ''' eligibility lists, and various routing codes. Every value-typed member here has a
        ''' Specified partner, and there are eleven of them. Every string member is simply omitted
        ''' when Nothing, so presence is always checkable.
        ''' </summary>
        Private ursaPrefixCodeField As String
        
        ''' <summary>
        ''' The prefix and suffix codes are stored as separate strings. Nothing here joins them or
        ''' checks their format.
        ''' </summary>
        Private ursaSuffixCodeField As String
        
        Private originLocationIdField As String
        
        ''' <summary>
        ''' The Integer defaults to 0. A 0 with OriginLocationNumberSpecified False means the number
        ''' was not sent, and not that the location number is zero, so check the flag first.
        ''' </summary>
        Private originLocationNumberField As Integer
        
        Private originLocationNumberFieldSpecified As Boolean
        
        Private originServiceAreaField As String
        
        Private destinationLocationIdField As String
        
        ''' <summary>
        ''' This works like OriginLocationNumber: the flag must be consulted to tell "absent" apart
        ''' from a real 0.
        ''' </summary>
        Private destinationLocationNumberField As Integer
        
        Private destinationLocationNumberFieldSpecified As Boolean
        
        Private destinationServiceAreaField As String
        
        ''' <summary>
        ''' DestinationLocationStateOrProvinceCode is separate from StateOrProvinceCode further
        ''' down. Both can be present with different values, and no code here reconciles them.
        ''' </summary>
        Private destinationLocationStateOrProvinceCodeField As String
        
        ''' <summary>
        ''' DataType date writes only the day. Any time of day set in this Date is dropped on write
        ''' and comes back as midnight on read.
        ''' </summary>
        Private deliveryDateField As Date
        
        Private deliveryDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' DeliveryDay is stored independently of DeliveryDate. Nothing in this class keeps the two
        ''' consistent, so a day of the week that does not match the date is stored as given.
        ''' </summary>
        Private deliveryDayField As DayOfWeekType
        
        Private deliveryDayFieldSpecified As Boolean
        
        ''' <summary>
        ''' DataType time writes only the time of day taken from this Date. Its date part is not
        ''' part of the XML, so only the hour, minute and second portion matters.
        ''' </summary>
        Private publishedDeliveryTimeField As Date
        
        Private publishedDeliveryTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' CommitDate is date-only like DeliveryDate, with its own flag. The two dates are
        ''' unrelated as far as this class is concerned.
        ''' </summary>
        Private commitDateField As Date
        
        Private commitDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' This flag is independent of CommitDateSpecified, so a reply may give the day without the
        ''' date or the date without the day.
        ''' </summary>
        Private commitDayField As DayOfWeekType
        
        Private commitDayFieldSpecified As Boolean
        
        ''' <summary>
        ''' The class keeps three transit times: the expected one, a maximum and a custom one. Each
        ''' has its own flag, so any subset may be present. The class does not check that
        ''' TransitTime is at most MaximumTransitTime.
        ''' </summary>
        Private transitTimeField As TransitTimeType
        
        Private transitTimeFieldSpecified As Boolean
        
        Private maximumTransitTimeField As TransitTimeType
        
        Private maximumTransitTimeFieldSpecified As Boolean
        
        Private customTransitTimeField As TransitTimeType
        
        Private customTransitTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' With its flag, this Boolean has three states: not sent, True, or False. Reading only the
        ''' Boolean treats "not sent" as False.
        ''' </summary>
        Private ineligibleForMoneyBackGuaranteeField As Boolean
        
        Private ineligibleForMoneyBackGuaranteeFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a flattened list of enum values, one DeliveryEligibilities element each, with no
        ''' wrapper. It is Nothing when none were sent, and duplicates are kept.
        ''' </summary>
        Private deliveryEligibilitiesField() As GroundDeliveryEligibilityType
        
        Private astraPlannedServiceLevelField As String
        
        Private astraDescriptionField As String
        
        ''' <summary>
        ''' PostalCode, StateOrProvinceCode and CountryCode are plain text with no format checks.
        ''' </summary>
        Private postalCodeField As String
        
        Private stateOrProvinceCodeField As String
        
        Private countryCodeField As String
        
        Private airportIdField As String
        
        Private serviceCodeField As String
        
        Private packagingCodeField As String
        
        ''' <summary>
        ''' The last member in the class. Scac is opaque text and is omitted when Nothing.
        ''' </summary>
        Private scacField As String
        
        '''<remarks/>
        Public Property UrsaPrefixCode() As String
            Get
                Return Me.ursaPrefixCodeField
            End Get
            Set
                Me.ursaPrefixCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UrsaSuffixCode() As String
            Get
                Return Me.ursaSuffixCodeField
            End Get
            Set
                Me.ursaSuffixCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OriginLocationId() As String
            Get
                Return Me.originLocationIdField
            End Get
            Set
                Me.originLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OriginLocationNumber() As Integer
            Get
                Return Me.originLocationNumberField
            End Get
            Set
                ' Setting a number here is not enough to send it. OriginLocationNumberSpecified
                ' must also be True.
                Me.originLocationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OriginLocationNumberSpecified() As Boolean
            Get
                Return Me.originLocationNumberFieldSpecified
            End Get
            Set
                Me.originLocationNumberFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OriginServiceArea() As String
            Get
                Return Me.originServiceAreaField
            End Get
            Set
                Me.originServiceAreaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationLocationId() As String
            Get
                Return Me.destinationLocationIdField
            End Get
            Set
                Me.destinationLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationLocationNumber() As Integer
            Get
                Return Me.destinationLocationNumberField
            End Get
            Set
                Me.destinationLocationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DestinationLocationNumberSpecified() As Boolean
            Get
                Return Me.destinationLocationNumberFieldSpecified
            End Get
            Set
                Me.destinationLocationNumberFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationServiceArea() As String
            Get
                Return Me.destinationServiceAreaField
            End Get
            Set
                Me.destinationServiceAreaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationLocationStateOrProvinceCode() As String
            Get
                Return Me.destinationLocationStateOrProvinceCodeField
            End Get
            Set
                Me.destinationLocationStateOrProvinceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property DeliveryDate() As Date
            Get
                Return Me.deliveryDateField
            End Get
            Set
                Me.deliveryDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryDateSpecified() As Boolean
            Get
                Return Me.deliveryDateFieldSpecified
            End Get
            Set
                Me.deliveryDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryDay() As DayOfWeekType
            Get
                Return Me.deliveryDayField
            End Get
            Set
                Me.deliveryDayField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryDaySpecified() As Boolean
            Get
                Return Me.deliveryDayFieldSpecified
            End Get
            Set
                Me.deliveryDayFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
        Public Property PublishedDeliveryTime() As Date
            Get
                Return Me.publishedDeliveryTimeField
            End Get
            Set
                ' Only the time-of-day part of the assigned Date is serialized, because of the
                ' time DataType on this property.
                Me.publishedDeliveryTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PublishedDeliveryTimeSpecified() As Boolean
            Get
                Return Me.publishedDeliveryTimeFieldSpecified
            End Get
            Set
                Me.publishedDeliveryTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property CommitDate() As Date
            Get
                Return Me.commitDateField
            End Get
            Set
                Me.commitDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CommitDateSpecified() As Boolean
            Get
                Return Me.commitDateFieldSpecified
            End Get
            Set
                Me.commitDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CommitDay() As DayOfWeekType
            Get
                Return Me.commitDayField
            End Get
            Set
                Me.commitDayField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CommitDaySpecified() As Boolean
            Get
                Return Me.commitDayFieldSpecified
            End Get
            Set
                Me.commitDayFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransitTime() As TransitTimeType
            Get
                Return Me.transitTimeField
            End Get
            Set
                Me.transitTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransitTimeSpecified() As Boolean
            Get
                Return Me.transitTimeFieldSpecified
            End Get
            Set
                Me.transitTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MaximumTransitTime() As TransitTimeType
            Get
                Return Me.maximumTransitTimeField
            End Get
            Set
                Me.maximumTransitTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MaximumTransitTimeSpecified() As Boolean
            Get
                Return Me.maximumTransitTimeFieldSpecified
            End Get
            Set
                Me.maximumTransitTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomTransitTime() As TransitTimeType
            Get
                Return Me.customTransitTimeField
            End Get
            Set
                Me.customTransitTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CustomTransitTimeSpecified() As Boolean
            Get
                Return Me.customTransitTimeFieldSpecified
            End Get
            Set
                Me.customTransitTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IneligibleForMoneyBackGuarantee() As Boolean
            Get
                ' Returns False both when the reply said False and when the element was absent.
                ' IneligibleForMoneyBackGuaranteeSpecified tells the two apart.
                Return Me.ineligibleForMoneyBackGuaranteeField
            End Get
            Set
                Me.ineligibleForMoneyBackGuaranteeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IneligibleForMoneyBackGuaranteeSpecified() As Boolean
            Get
                Return Me.ineligibleForMoneyBackGuaranteeFieldSpecified
            End Get
            Set
                Me.ineligibleForMoneyBackGuaranteeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DeliveryEligibilities")>  _
        Public Property DeliveryEligibilities() As GroundDeliveryEligibilityType()
            Get
                Return Me.deliveryEligibilitiesField
            End Get
            Set
                Me.deliveryEligibilitiesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AstraPlannedServiceLevel() As String
            Get
                Return Me.astraPlannedServiceLevelField
            End Get
            Set
                Me.astraPlannedServiceLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AstraDescription() As String
            Get
                Return Me.astraDescriptionField
            End Get
            Set
                Me.astraDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set
                Me.stateOrProvinceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AirportId() As String
            Get
                Return Me.airportIdField
            End Get
            Set
                Me.airportIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceCode() As String
            Get
                Return Me.serviceCodeField
            End Get
            Set
                Me.serviceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackagingCode() As String
            Get
                Return Me.packagingCodeField
            End Get
            Set
                Me.packagingCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Scac() As String
            Get
                Return Me.scacField
            End Get
            Set
                Me.scacField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class PendingShipmentAccessorDetail
        
        ''' <summary>
        ''' PendingShipmentAccessorDetail describes one entry of
        ''' CompletedShipmentDetail.AccessDetail: an optional role with its flag, and three text
        ''' values for a user id, a password and an email label URL. Each string is written only
        ''' when not Nothing.
        ''' </summary>
        Private roleField As AccessorRoleType
        
        ''' <summary>
        ''' The role is sent only when this is True. A default enum value with the flag False means
        ''' no role element.
        ''' </summary>
        Private roleFieldSpecified As Boolean
        
        Private userIdField As String
        
        ''' <summary>
        ''' This is an ordinary string property serialized as element text. Anything that serializes
        ''' or logs the whole object therefore includes it.
        ''' </summary>
        Private passwordField As String
        
        ''' <summary>
        ''' EmailLabelUrl is stored as a string. It is not parsed or checked as a URI here.
        ''' </summary>
        Private emailLabelUrlField As String
        
        '''<remarks/>
        Public Property Role() As AccessorRoleType
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set
                Me.roleFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserId() As String
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmailLabelUrl() As String
            Get
                Return Me.emailLabelUrlField
            End Get
            Set
                Me.emailLabelUrlField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CompletedTagDetail
        
        ''' <summary>
        ''' CompletedTagDetail reports a created tag: its confirmation number, access time, cutoff
        ''' time, location, delivery commitment and dispatch date. The three Date members each use a
        ''' different XML form, namely time only, full dateTime, and date only. Each has its own
        ''' Specified flag.
        ''' </summary>
        Private confirmationNumberField As String
        
        ''' <summary>
        ''' DataType duration keeps this as ISO 8601 duration text. For example, "PT2H30M" means two
        ''' hours and thirty minutes. Nothing here converts it to a TimeSpan, so callers must parse
        ''' it themselves.
        ''' </summary>
        Private accessTimeField As String
        
        ''' <summary>
        ''' Only the time of day is serialized, because of the time DataType. The date part of this
        ''' Date is not sent.
        ''' </summary>
        Private cutoffTimeField As Date
        
        ''' <summary>
        ''' The cutoff is sent only when this is True, and it was present on read only when this is
        ''' True.
        ''' </summary>
        Private cutoffTimeFieldSpecified As Boolean
        
        Private locationField As String
        
        ''' <summary>
        ''' No DataType is given, so unlike CutoffTime and DispatchDate this keeps both the date and
        ''' the time as a full xsd:dateTime.
        ''' </summary>
        Private deliveryCommitmentField As Date
        
        Private deliveryCommitmentFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date-only, as in DeleteTagRequest.DispatchDate: any time of day is dropped on write and
        ''' reads back as midnight.
        ''' </summary>
        Private dispatchDateField As Date
        
        ''' <summary>
        ''' This must be True for DispatchDate to appear in the XML. It is set by the serializer on
        ''' read when the element exists.
        ''' </summary>
        Private dispatchDateFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property ConfirmationNumber() As String
            Get
                Return Me.confirmationNumberField
            End Get
            Set
                Me.confirmationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="duration")>  _
        Public Property AccessTime() As String
            Get
                Return Me.accessTimeField
            End Get
            Set
                Me.accessTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
        Public Property CutoffTime() As Date
            Get
                Return Me.cutoffTimeField
            End Get
            Set
                Me.cutoffTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CutoffTimeSpecified() As Boolean
            Get
                Return Me.cutoffTimeFieldSpecified
            End Get
            Set
                Me.cutoffTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Location() As String
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryCommitment() As Date
            Get
                Return Me.deliveryCommitmentField
            End Get
            Set
                Me.deliveryCommitmentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryCommitmentSpecified() As Boolean
            Get
                Return Me.deliveryCommitmentFieldSpecified
            End Get
            Set
                Me.deliveryCommitmentFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property DispatchDate() As Date
            Get
                Return Me.dispatchDateField
            End Get
            Set
                Me.dispatchDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DispatchDateSpecified() As Boolean
            Get
                Return Me.dispatchDateFieldSpecified
            End Get
            Set
                Me.dispatchDateFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CompletedSmartPostDetail
        
        ''' <summary>
        ''' CompletedSmartPostDetail holds two optional values: the carrier for pickup and whether
        ''' the item is machinable. Both are value types, so each depends on its Specified flag to
        ''' show presence.
        ''' </summary>
        Private pickUpCarrierField As CarrierCodeType
        
        ''' <summary>
        ''' The PickUpCarrier value is meaningful only when this is True. Otherwise the enum's
        ''' default member stands in for "not sent".
        ''' </summary>
        Private pickUpCarrierFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the same three-state pattern as UsDomestic: not sent, True, or False, with
        ''' MachinableSpecified deciding the first case.
        ''' </summary>
        Private machinableField As Boolean
        
        Private machinableFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property PickUpCarrier() As CarrierCodeType
            Get
                Return Me.pickUpCarrierField
            End Get
            Set
                Me.pickUpCarrierField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PickUpCarrierSpecified() As Boolean
            Get
                Return Me.pickUpCarrierFieldSpecified
            End Get
            Set
                Me.pickUpCarrierFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Machinable() As Boolean
            Get
                Return Me.machinableField
            End Get
            Set
                ' Assigning Machinable does not set MachinableSpecified. Both must be set for the
                ' value to be serialized.
                Me.machinableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MachinableSpecified() As Boolean
            Get
                Return Me.machinableFieldSpecified
            End Get
            Set
                Me.machinableFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
