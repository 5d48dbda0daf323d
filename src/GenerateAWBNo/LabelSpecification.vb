' Holds the data for a shipping web service's label, pickup, export and customs requests as plain
' classes that the .NET XmlSerializer turns into and out of XML elements in the v17 namespace
' given on each type. The objects nest by reference. LabelSpecification holds
' ShippingDocumentDispositionDetail entries and a CustomerSpecifiedLabelDetail, which in turn
' holds DocTabContent and CustomLabelDetail, whose entries place content through
' CustomLabelPosition. No member runs logic: each accessor only reads or writes its backing field.
' Each optional value-type element is paired with an XmlIgnore'd XxxSpecified Boolean, so
' assigning the value alone does not put it in the XML.
Namespace GenerateAWBNo

    ''' <summary>
    ''' Carries export filing data. The XmlType namespace must match the peer's schema: when
    ''' reading, XmlSerializer treats elements in any other namespace as unknown and skips them,
    ''' which leaves the matching properties at their defaults. The GeneratedCode attribute marks
    ''' this as tool output, so hand edits can be lost if the proxy is generated again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ExportDetail

        ''' <summary>
        ''' An enum is a value type and can't be Nothing, so whether B13AFilingOption appears in the
        ''' XML depends only on b13AFilingOptionFieldSpecified, not on this field.
        ''' </summary>
        Private b13AFilingOptionField As B13AFilingOptionType

        ''' <summary>
        ''' Starts False, so a new ExportDetail omits B13AFilingOption until the caller sets
        ''' B13AFilingOptionSpecified to True.
        ''' </summary>
        Private b13AFilingOptionFieldSpecified As Boolean

        ''' <summary>
        ''' A reference-typed member: XmlSerializer omits the element while this is Nothing, but
        ''' String.Empty is still written as an empty element.
        ''' </summary>
        Private exportComplianceStatementField As String

        Private permitNumberField As String

        ''' <summary>
        ''' Holds the object the caller assigned, not a copy, so later changes to that
        ''' DestinationControlDetail instance show up when this ExportDetail is serialized.
        ''' </summary>
        Private destinationControlDetailField As DestinationControlDetail

        Public Property B13AFilingOption() As B13AFilingOptionType
            Get
                Return Me.b13AFilingOptionField
            End Get
            Set(value As B13AFilingOptionType)
                Me.b13AFilingOptionField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
        ''' B13AFilingOption by the Specified suffix: it writes that element only when this is True,
        ''' and it sets this to True when it reads the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property B13AFilingOptionSpecified() As Boolean
            Get
                Return Me.b13AFilingOptionFieldSpecified
            End Get
            Set(value As Boolean)
                Me.b13AFilingOptionFieldSpecified = value
            End Set
        End Property

        Public Property ExportComplianceStatement() As String
            Get
                Return Me.exportComplianceStatementField
            End Get
            Set(value As String)
                Me.exportComplianceStatementField = value
            End Set
        End Property

        Public Property PermitNumber() As String
            Get
                Return Me.permitNumberField
            End Get
            Set(value As String)
                Me.permitNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' The property has the same name as its type, which VB resolves, so the element name and
        ''' the type name here are both DestinationControlDetail.
        ''' </summary>
        Public Property DestinationControlDetail() As DestinationControlDetail
            Get
                Return Me.destinationControlDetailField
            End Get
            Set(value As DestinationControlDetail)
                Me.destinationControlDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Nested under ExportDetail. Its members are all reference types, so none needs a Specified
    ''' flag and each is dropped from the XML while it is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class DestinationControlDetail

        ''' <summary>
        ''' An array field. The getter below hands out this same array, so a caller who edits the
        ''' returned array's items changes this object.
        ''' </summary>
        Private statementTypesField() As DestinationControlStatementType

        Private destinationCountriesField As String

        Private endUserField As String

        ''' <summary>
        ''' A named XmlElementAttribute on an array flattens it: each item becomes its own
        ''' StatementTypes element directly inside DestinationControlDetail, with no wrapper. A
        ''' Nothing array and an empty array both write nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("StatementTypes")>  _
        Public Property StatementTypes() As DestinationControlStatementType()
            Get
                Return Me.statementTypesField
            End Get
            Set(value() As DestinationControlStatementType)
                Me.statementTypesField = value
            End Set
        End Property

        ''' <summary>
        ''' A single string rather than an array, so any list of countries must already be packed
        ''' into one value by the caller.
        ''' </summary>
        Public Property DestinationCountries() As String
            Get
                Return Me.destinationCountriesField
            End Get
            Set(value As String)
                Me.destinationCountriesField = value
            End Set
        End Property

        Public Property EndUser() As String
            Get
                Return Me.endUserField
            End Get
            Set(value As String)
                Me.endUserField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups customs statement choices, and the NAFTA low-value detail that goes with them, for a
    ''' shipment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomsDeclarationStatementDetail

        Private typesField() As CustomsDeclarationStatementType

        Private naftaLowValueStatementDetailField As NaftaLowValueStatementDetail

        ''' <summary>
        ''' Flattened like StatementTypes above: three entries produce three sibling Types elements,
        ''' and no entries produce none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Types")>  _
        Public Property Types() As CustomsDeclarationStatementType()
            Get
                Return Me.typesField
            End Get
            Set(value() As CustomsDeclarationStatementType)
                Me.typesField = value
            End Set
        End Property

        ''' <summary>
        ''' While this is Nothing the element is left out. An instance whose RoleSpecified is False
        ''' is still written, as an empty element.
        ''' </summary>
        Public Property NaftaLowValueStatementDetail() As NaftaLowValueStatementDetail
            Get
                Return Me.naftaLowValueStatementDetailField
            End Get
            Set(value As NaftaLowValueStatementDetail)
                Me.naftaLowValueStatementDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one optional enum. For example, a new instance with Role assigned but RoleSpecified
    ''' left False serializes as an empty NaftaLowValueStatementDetail element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class NaftaLowValueStatementDetail

        Private roleField As CustomsRoleType

        Private roleFieldSpecified As Boolean

        Public Property Role() As CustomsRoleType
            Get
                Return Me.roleField
            End Get
            Set(value As CustomsRoleType)
                Me.roleField = value
            End Set
        End Property

        ''' <summary>
        ''' Same Specified pattern as B13AFilingOptionSpecified: Role goes out only when this is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set(value As Boolean)
                Me.roleFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pickup timing and request data. Every value-type member has its own Specified flag, so a
    ''' fresh instance serializes with only CourierInstructions, and that only when it is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class PickupDetail

        ''' <summary>
        ''' Date is a value type that defaults to Date.MinValue, so an unset time is still a valid
        ''' Date. ReadyDateTimeSpecified, not this value, decides whether it is sent.
        ''' </summary>
        Private readyDateTimeField As Date

        Private readyDateTimeFieldSpecified As Boolean

        ''' <summary>
        ''' Independent of readyDateTimeField: the class does not check that the latest pickup comes
        ''' after the ready time.
        ''' </summary>
        Private latestPickupDateTimeField As Date

        Private latestPickupDateTimeFieldSpecified As Boolean

        ''' <summary>
        ''' Free text, omitted when Nothing, with no length or content check here.
        ''' </summary>
        Private courierInstructionsField As String

        ''' <summary>
        ''' Paired with requestTypeFieldSpecified. The zero default is indistinguishable from an
        ''' explicit choice unless the flag is read.
        ''' </summary>
        Private requestTypeField As PickupRequestType

        Private requestTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Paired with requestSourceFieldSpecified in the same way as requestTypeField.
        ''' </summary>
        Private requestSourceField As PickupRequestSourceType

        Private requestSourceFieldSpecified As Boolean

        Public Property ReadyDateTime() As Date
            Get
                Return Me.readyDateTimeField
            End Get
            Set(value As Date)
                Me.readyDateTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' Set this to True after assigning ReadyDateTime. If it is left False, the assigned time
        ''' is silently dropped from the request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReadyDateTimeSpecified() As Boolean
            Get
                Return Me.readyDateTimeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.readyDateTimeFieldSpecified = value
            End Set
        End Property

        Public Property LatestPickupDateTime() As Date
            Get
                Return Me.latestPickupDateTimeField
            End Get
            Set(value As Date)
                Me.latestPickupDateTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' Controls LatestPickupDateTime separately, so either time can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LatestPickupDateTimeSpecified() As Boolean
            Get
                Return Me.latestPickupDateTimeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.latestPickupDateTimeFieldSpecified = value
            End Set
        End Property

        Public Property CourierInstructions() As String
            Get
                Return Me.courierInstructionsField
            End Get
            Set(value As String)
                Me.courierInstructionsField = value
            End Set
        End Property

        Public Property RequestType() As PickupRequestType
            Get
                Return Me.requestTypeField
            End Get
            Set(value As PickupRequestType)
                Me.requestTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates RequestType. When a response is read it shows whether the element was actually
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestTypeSpecified() As Boolean
            Get
                Return Me.requestTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.requestTypeFieldSpecified = value
            End Set
        End Property

        Public Property RequestSource() As PickupRequestSourceType
            Get
                Return Me.requestSourceField
            End Get
            Set(value As PickupRequestSourceType)
                Me.requestSourceField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates RequestSource in the same way as RequestTypeSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestSourceSpecified() As Boolean
            Get
                Return Me.requestSourceFieldSpecified
            End Get
            Set(value As Boolean)
                Me.requestSourceFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' SmartPost shipment options. Indicia and AncillaryEndorsement are optional enums with
    ''' Specified flags, and the rest are arrays or strings that are dropped when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class SmartPostShipmentDetail

        ''' <summary>
        ''' Serialized with a wrapper element, unlike the flattened arrays in this namespace. See
        ''' the attribute on ProcessingOptionsRequested.
        ''' </summary>
        Private processingOptionsRequestedField() As SmartPostShipmentProcessingOptionType

        Private indiciaField As SmartPostIndiciaType

        Private indiciaFieldSpecified As Boolean

        Private ancillaryEndorsementField As SmartPostAncillaryEndorsementType

        Private ancillaryEndorsementFieldSpecified As Boolean

        ''' <summary>
        ''' A string identifier that this class passes through unchanged.
        ''' </summary>
        Private hubIdField As String

        Private customerManifestIdField As String

        ''' <summary>
        ''' XmlArrayItemAttribute keeps a ProcessingOptionsRequested wrapper and names each item
        ''' Options. A Nothing array writes no wrapper, while an empty array writes an empty
        ''' wrapper, so the two are not equivalent. IsNullable False means no nil placeholder is
        ''' written for an item.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)>  _
        Public Property ProcessingOptionsRequested() As SmartPostShipmentProcessingOptionType()
            Get
                Return Me.processingOptionsRequestedField
            End Get
            Set(value() As SmartPostShipmentProcessingOptionType)
                Me.processingOptionsRequestedField = value
            End Set
        End Property

        Public Property Indicia() As SmartPostIndiciaType
            Get
                Return Me.indiciaField
            End Get
            Set(value As SmartPostIndiciaType)
                Me.indiciaField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates Indicia: only when this is True does the enum appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IndiciaSpecified() As Boolean
            Get
                Return Me.indiciaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.indiciaFieldSpecified = value
            End Set
        End Property

        Public Property AncillaryEndorsement() As SmartPostAncillaryEndorsementType
            Get
                Return Me.ancillaryEndorsementField
            End Get
            Set(value As SmartPostAncillaryEndorsementType)
                Me.ancillaryEndorsementField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates AncillaryEndorsement in the same way as IndiciaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AncillaryEndorsementSpecified() As Boolean
            Get
                Return Me.ancillaryEndorsementFieldSpecified
            End Get
            Set(value As Boolean)
                Me.ancillaryEndorsementFieldSpecified = value
            End Set
        End Property

        Public Property HubId() As String
            Get
                Return Me.hubIdField
            End Get
            Set(value As String)
                Me.hubIdField = value
            End Set
        End Property

        Public Property CustomerManifestId() As String
            Get
                Return Me.customerManifestIdField
            End Get
            Set(value As String)
                Me.customerManifestIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The root of label settings, referring to dispositions, print origin and customer-specified
    ''' detail. Of its value-type members, only LabelFormatType lacks a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class LabelSpecification

        ''' <summary>
        ''' The dispositions say what to do with the generated documents. Each item is written as a
        ''' separate Dispositions element.
        ''' </summary>
        Private dispositionsField() As ShippingDocumentDispositionDetail

        ''' <summary>
        ''' This has no Specified companion, so XmlSerializer writes LabelFormatType on every
        ''' serialization. If it is never assigned, it goes out as the enum's zero value.
        ''' </summary>
        Private labelFormatTypeField As LabelFormatType

        ''' <summary>
        ''' Optional. It goes out only with imageTypeFieldSpecified True.
        ''' </summary>
        Private imageTypeField As ShippingDocumentImageType

        Private imageTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Optional, and gated by labelStockTypeFieldSpecified.
        ''' </summary>
        Private labelStockTypeField As LabelStockType

        Private labelStockTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Optional, and gated by labelPrintingOrientationFieldSpecified.
        ''' </summary>
        Private labelPrintingOrientationField As LabelPrintingOrientationType

        Private labelPrintingOrientationFieldSpecified As Boolean

        ''' <summary>
        ''' Optional, and gated by labelOrderFieldSpecified.
        ''' </summary>
        Private labelOrderField As LabelOrderType

        Private labelOrderFieldSpecified As Boolean

        ''' <summary>
        ''' Stored by reference, so one ContactAndAddress shared with another object is serialized
        ''' in both places and changes in both.
        ''' </summary>
        Private printedLabelOriginField As ContactAndAddress

        ''' <summary>
        ''' The entry point to doc-tab, custom layout, masking and extra-label settings. The whole
        ''' subtree is omitted when this is Nothing.
        ''' </summary>
        Private customerSpecifiedDetailField As CustomerSpecifiedLabelDetail

        ''' <summary>
        ''' Flattened array: each disposition is a Dispositions element placed directly under
        ''' LabelSpecification.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Dispositions")>  _
        Public Property Dispositions() As ShippingDocumentDispositionDetail()
            Get
                Return Me.dispositionsField
            End Get
            Set(value() As ShippingDocumentDispositionDetail)
                Me.dispositionsField = value
            End Set
        End Property

        Public Property LabelFormatType() As LabelFormatType
            Get
                Return Me.labelFormatTypeField
            End Get
            Set(value As LabelFormatType)
                Me.labelFormatTypeField = value
            End Set
        End Property

        Public Property ImageType() As ShippingDocumentImageType
            Get
                Return Me.imageTypeField
            End Get
            Set(value As ShippingDocumentImageType)
                Me.imageTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Set this True together with ImageType. Otherwise only the fields that are always
        ''' written, such as LabelFormatType, reach the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.imageTypeFieldSpecified = value
            End Set
        End Property

        Public Property LabelStockType() As LabelStockType
            Get
                Return Me.labelStockTypeField
            End Get
            Set(value As LabelStockType)
                Me.labelStockTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates LabelStockType.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelStockTypeSpecified() As Boolean
            Get
                Return Me.labelStockTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.labelStockTypeFieldSpecified = value
            End Set
        End Property

        Public Property LabelPrintingOrientation() As LabelPrintingOrientationType
            Get
                Return Me.labelPrintingOrientationField
            End Get
            Set(value As LabelPrintingOrientationType)
                Me.labelPrintingOrientationField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates LabelPrintingOrientation.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelPrintingOrientationSpecified() As Boolean
            Get
                Return Me.labelPrintingOrientationFieldSpecified
            End Get
            Set(value As Boolean)
                Me.labelPrintingOrientationFieldSpecified = value
            End Set
        End Property

        Public Property LabelOrder() As LabelOrderType
            Get
                Return Me.labelOrderField
            End Get
            Set(value As LabelOrderType)
                Me.labelOrderField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates LabelOrder.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelOrderSpecified() As Boolean
            Get
                Return Me.labelOrderFieldSpecified
            End Get
            Set(value As Boolean)
                Me.labelOrderFieldSpecified = value
            End Set
        End Property

        Public Property PrintedLabelOrigin() As ContactAndAddress
            Get
                Return Me.printedLabelOriginField
            End Get
            Set(value As ContactAndAddress)
                Me.printedLabelOriginField = value
            End Set
        End Property

        Public Property CustomerSpecifiedDetail() As CustomerSpecifiedLabelDetail
            Get
                Return Me.customerSpecifiedDetailField
            End Get
            Set(value As CustomerSpecifiedLabelDetail)
                Me.customerSpecifiedDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One item of LabelSpecification.Dispositions. Both EMailDetail and PrintDetail can be set at
    ''' once, and nothing here ties either one to DispositionType. Whatever is non-Nothing is
    ''' written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShippingDocumentDispositionDetail

        ''' <summary>
        ''' Paired with dispositionTypeFieldSpecified. It is not sent while that flag is False.
        ''' </summary>
        Private dispositionTypeField As ShippingDocumentDispositionType

        Private dispositionTypeFieldSpecified As Boolean

        ''' <summary>
        ''' A different enum from ShippingDocumentEMailDetail's Grouping, even though the property
        ''' name is the same.
        ''' </summary>
        Private groupingField As ShippingDocumentGroupingType

        Private groupingFieldSpecified As Boolean

        ''' <summary>
        ''' Dropped when Nothing. This class does not check it against the disposition type.
        ''' </summary>
        Private eMailDetailField As ShippingDocumentEMailDetail

        ''' <summary>
        ''' Dropped when Nothing, and not checked against the disposition type.
        ''' </summary>
        Private printDetailField As ShippingDocumentPrintDetail

        Public Property DispositionType() As ShippingDocumentDispositionType
            Get
                Return Me.dispositionTypeField
            End Get
            Set(value As ShippingDocumentDispositionType)
                Me.dispositionTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates DispositionType.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DispositionTypeSpecified() As Boolean
            Get
                Return Me.dispositionTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dispositionTypeFieldSpecified = value
            End Set
        End Property

        Public Property Grouping() As ShippingDocumentGroupingType
            Get
                Return Me.groupingField
            End Get
            Set(value As ShippingDocumentGroupingType)
                Me.groupingField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates Grouping on this disposition, not the e-mail grouping.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GroupingSpecified() As Boolean
            Get
                Return Me.groupingFieldSpecified
            End Get
            Set(value As Boolean)
                Me.groupingFieldSpecified = value
            End Set
        End Property

        Public Property EMailDetail() As ShippingDocumentEMailDetail
            Get
                Return Me.eMailDetailField
            End Get
            Set(value As ShippingDocumentEMailDetail)
                Me.eMailDetailField = value
            End Set
        End Property

        Public Property PrintDetail() As ShippingDocumentPrintDetail
            Get
                Return Me.printDetailField
            End Get
            Set(value As ShippingDocumentPrintDetail)
                Me.printDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes e-mail delivery of documents: a flattened list of recipients, an optional grouping
    ''' enum and a Localization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShippingDocumentEMailDetail

        ''' <summary>
        ''' Each recipient is written as its own EMailRecipients element. Duplicate recipients are
        ''' kept as given, because nothing here removes them.
        ''' </summary>
        Private eMailRecipientsField() As ShippingDocumentEMailRecipient

        ''' <summary>
        ''' The type is ShippingDocumentEMailGroupingType. Values of ShippingDocumentGroupingType
        ''' can't be assigned here.
        ''' </summary>
        Private groupingField As ShippingDocumentEMailGroupingType

        Private groupingFieldSpecified As Boolean

        ''' <summary>
        ''' Stored by reference. It is omitted when Nothing.
        ''' </summary>
        Private localizationField As Localization

        <System.Xml.Serialization.XmlElementAttribute("EMailRecipients")>  _
        Public Property EMailRecipients() As ShippingDocumentEMailRecipient()
            Get
                Return Me.eMailRecipientsField
            End Get
            Set(value() As ShippingDocumentEMailRecipient)
                Me.eMailRecipientsField = value
            End Set
        End Property

        Public Property Grouping() As ShippingDocumentEMailGroupingType
            Get
                Return Me.groupingField
            End Get
            Set(value As ShippingDocumentEMailGroupingType)
                Me.groupingField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates Grouping for the e-mail detail.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GroupingSpecified() As Boolean
            Get
                Return Me.groupingFieldSpecified
            End Get
            Set(value As Boolean)
                Me.groupingFieldSpecified = value
            End Set
        End Property

        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set(value As Localization)
                Me.localizationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One e-mail target, with an optional recipient-type enum and an address string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShippingDocumentEMailRecipient

        Private recipientTypeField As EMailNotificationRecipientType

        Private recipientTypeFieldSpecified As Boolean

        ''' <summary>
        ''' The text is passed through unchanged, and this class does no address format check.
        ''' </summary>
        Private addressField As String

        Public Property RecipientType() As EMailNotificationRecipientType
            Get
                Return Me.recipientTypeField
            End Get
            Set(value As EMailNotificationRecipientType)
                Me.recipientTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates RecipientType. The Address element is controlled only by whether the address is
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RecipientTypeSpecified() As Boolean
            Get
                Return Me.recipientTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.recipientTypeFieldSpecified = value
            End Set
        End Property

        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set(value As String)
                Me.addressField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds only a printer id. An instance whose PrinterId is Nothing still serializes as an empty
    ''' PrintDetail element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShippingDocumentPrintDetail

        Private printerIdField As String

        Public Property PrinterId() As String
            Get
                Return Me.printerIdField
            End Get
            Set(value As String)
                Me.printerIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Customer label options. Its optional enums use Specified flags, and each array is flattened
    ''' into repeated elements named after its property. Elements are written in member order, so
    ''' for example all ConfigurableReferenceEntries come before any MaskedData, whatever order they
    ''' were assigned in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomerSpecifiedLabelDetail

        ''' <summary>
        ''' Leads into DocTabContent, whose zones and barcode share the DocTabZoneSpecification
        ''' type.
        ''' </summary>
        Private docTabContentField As DocTabContent

        ''' <summary>
        ''' Optional. It goes out only when customContentPositionFieldSpecified is True.
        ''' </summary>
        Private customContentPositionField As RelativeVerticalPositionType

        Private customContentPositionFieldSpecified As Boolean

        ''' <summary>
        ''' The free-form layout of text, graphics, boxes and barcodes. It is omitted when Nothing.
        ''' </summary>
        Private customContentField As CustomLabelDetail

        ''' <summary>
        ''' Each entry is a separate ConfigurableReferenceEntries element.
        ''' </summary>
        Private configurableReferenceEntriesField() As ConfigurableLabelReferenceEntry

        ''' <summary>
        ''' An array of enum values. Each listed value becomes its own MaskedData element, so
        ''' listing a value twice writes it twice.
        ''' </summary>
        Private maskedDataField() As LabelMaskableDataType

        ''' <summary>
        ''' Optional, and gated by secondaryBarcodeFieldSpecified.
        ''' </summary>
        Private secondaryBarcodeField As SecondaryBarcodeType

        Private secondaryBarcodeFieldSpecified As Boolean

        ''' <summary>
        ''' A separate Localization instance from any that ShippingDocumentEMailDetail holds, unless
        ''' the caller assigns the same object to both.
        ''' </summary>
        Private termsAndConditionsLocalizationField As Localization

        Private regulatoryLabelsField() As RegulatoryLabelContentDetail

        Private additionalLabelsField() As AdditionalLabelsDetail

        ''' <summary>
        ''' Held as a String even though the schema type is numeric, so callers format the number
        ''' themselves. For example, "3" is written as 3, and this class does no numeric check.
        ''' </summary>
        Private airWaybillSuppressionCountField As String

        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set(value As DocTabContent)
                Me.docTabContentField = value
            End Set
        End Property

        Public Property CustomContentPosition() As RelativeVerticalPositionType
            Get
                Return Me.customContentPositionField
            End Get
            Set(value As RelativeVerticalPositionType)
                Me.customContentPositionField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates CustomContentPosition. CustomContent itself is written whenever it is non-Nothing,
        ''' with or without this flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CustomContentPositionSpecified() As Boolean
            Get
                Return Me.customContentPositionFieldSpecified
            End Get
            Set(value As Boolean)
                Me.customContentPositionFieldSpecified = value
            End Set
        End Property

        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set(value As CustomLabelDetail)
                Me.customContentField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened array: one ConfigurableReferenceEntries element per item.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ConfigurableReferenceEntries")>  _
        Public Property ConfigurableReferenceEntries() As ConfigurableLabelReferenceEntry()
            Get
                Return Me.configurableReferenceEntriesField
            End Get
            Set(value() As ConfigurableLabelReferenceEntry)
                Me.configurableReferenceEntriesField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened enum array. A Nothing array and an empty array both produce no MaskedData
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MaskedData")>  _
        Public Property MaskedData() As LabelMaskableDataType()
            Get
                Return Me.maskedDataField
            End Get
            Set(value() As LabelMaskableDataType)
                Me.maskedDataField = value
            End Set
        End Property

        Public Property SecondaryBarcode() As SecondaryBarcodeType
            Get
                Return Me.secondaryBarcodeField
            End Get
            Set(value As SecondaryBarcodeType)
                Me.secondaryBarcodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates SecondaryBarcode.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SecondaryBarcodeSpecified() As Boolean
            Get
                Return Me.secondaryBarcodeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.secondaryBarcodeFieldSpecified = value
            End Set
        End Property

        Public Property TermsAndConditionsLocalization() As Localization
            Get
                Return Me.termsAndConditionsLocalizationField
            End Get
            Set(value As Localization)
                Me.termsAndConditionsLocalizationField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened array, written as repeated RegulatoryLabels elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RegulatoryLabels")>  _
        Public Property RegulatoryLabels() As RegulatoryLabelContentDetail()
            Get
                Return Me.regulatoryLabelsField
            End Get
            Set(value() As RegulatoryLabelContentDetail)
                Me.regulatoryLabelsField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened array, written as repeated AdditionalLabels elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalLabels")>  _
        Public Property AdditionalLabels() As AdditionalLabelsDetail()
            Get
                Return Me.additionalLabelsField
            End Get
            Set(value() As AdditionalLabelsDetail)
                Me.additionalLabelsField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType tells XmlSerializer the schema type is xs:nonNegativeInteger, while the CLR
        ''' value stays text. A value left Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property AirWaybillSuppressionCount() As String
            Get
                Return Me.airWaybillSuppressionCountField
            End Get
            Set(value As String)
                Me.airWaybillSuppressionCountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The doc-tab setup: a type enum that is always written, a wrapped list of zone
    ''' specifications, and an optional barcoded variant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class DocTabContent

        ''' <summary>
        ''' There is no Specified companion, so DocTabContentType is always written, as the enum's
        ''' zero value if it is never set.
        ''' </summary>
        Private docTabContentTypeField As DocTabContentType

        ''' <summary>
        ''' The items share the DocTabZoneSpecification type with
        ''' DocTabContentBarcoded.Specification.
        ''' </summary>
        Private zone001Field() As DocTabZoneSpecification

        ''' <summary>
        ''' Omitted when Nothing. It can be set together with Zone001, and this class chooses
        ''' neither one.
        ''' </summary>
        Private barcodedField As DocTabContentBarcoded

        Public Property DocTabContentType() As DocTabContentType
            Get
                Return Me.docTabContentTypeField
            End Get
            Set(value As DocTabContentType)
                Me.docTabContentTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' The items are wrapped in a Zone001 element, and each is named DocTabZoneSpecifications.
        ''' An empty array writes an empty Zone001 wrapper, while Nothing writes no wrapper at all.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("DocTabZoneSpecifications", IsNullable:=False)>  _
        Public Property Zone001() As DocTabZoneSpecification()
            Get
                Return Me.zone001Field
            End Get
            Set(value() As DocTabZoneSpecification)
                Me.zone001Field = value
            End Set
        End Property

        Public Property Barcoded() As DocTabContentBarcoded
            Get
                Return Me.barcodedField
            End Get
            Set(value As DocTabContentBarcoded)
                Me.barcodedField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes one doc-tab zone. The same type is used both for the Zone001 items and for the
    ''' single Specification of a barcoded doc tab.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class DocTabZoneSpecification

        ''' <summary>
        ''' Text declared as xs:positiveInteger. For example, the zone number 2 is assigned as "2",
        ''' and nothing here rejects "0" or non-digits.
        ''' </summary>
        Private zoneNumberField As String

        Private headerField As String

        ''' <summary>
        ''' Both this and literalValueField are written when both are set. This class does not make
        ''' them exclusive.
        ''' </summary>
        Private dataFieldField As String

        Private literalValueField As String

        ''' <summary>
        ''' Optional, and gated by justificationFieldSpecified.
        ''' </summary>
        Private justificationField As DocTabZoneJustificationType

        Private justificationFieldSpecified As Boolean

        ''' <summary>
        ''' The DataType attribute sets only the schema type that is written out. The value is not
        ''' converted from a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ZoneNumber() As String
            Get
                Return Me.zoneNumberField
            End Get
            Set(value As String)
                Me.zoneNumberField = value
            End Set
        End Property

        Public Property Header() As String
            Get
                Return Me.headerField
            End Get
            Set(value As String)
                Me.headerField = value
            End Set
        End Property

        Public Property DataField() As String
            Get
                Return Me.dataFieldField
            End Get
            Set(value As String)
                Me.dataFieldField = value
            End Set
        End Property

        Public Property LiteralValue() As String
            Get
                Return Me.literalValueField
            End Get
            Set(value As String)
                Me.literalValueField = value
            End Set
        End Property

        Public Property Justification() As DocTabZoneJustificationType
            Get
                Return Me.justificationField
            End Get
            Set(value As DocTabZoneJustificationType)
                Me.justificationField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates Justification. The string members are controlled only by being Nothing or not.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property JustificationSpecified() As Boolean
            Get
                Return Me.justificationFieldSpecified
            End Get
            Set(value As Boolean)
                Me.justificationFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A barcoded doc tab: an optional symbology and one zone specification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class DocTabContentBarcoded

        ''' <summary>
        ''' Optional, and gated by symbologyFieldSpecified.
        ''' </summary>
        Private symbologyField As BarcodeSymbologyType

        Private symbologyFieldSpecified As Boolean

        ''' <summary>
        ''' Stored by reference. Reusing one DocTabZoneSpecification here and in a Zone001 array
        ''' makes both places serialize the same object.
        ''' </summary>
        Private specificationField As DocTabZoneSpecification

        Public Property Symbology() As BarcodeSymbologyType
            Get
                Return Me.symbologyField
            End Get
            Set(value As BarcodeSymbologyType)
                Me.symbologyField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates Symbology. Specification is written whenever it is non-Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SymbologySpecified() As Boolean
            Get
                Return Me.symbologyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.symbologyFieldSpecified = value
            End Set
        End Property

        Public Property Specification() As DocTabZoneSpecification
            Get
                Return Me.specificationField
            End Get
            Set(value As DocTabZoneSpecification)
                Me.specificationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A free-form label layout with an optional coordinate-unit enum and five flattened entry
    ''' arrays. The coordinates in every entry's CustomLabelPosition are read in the units chosen
    ''' here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelDetail

        ''' <summary>
        ''' Optional, and gated by coordinateUnitsFieldSpecified. Without it, no units are sent with
        ''' the positions.
        ''' </summary>
        Private coordinateUnitsField As CustomLabelCoordinateUnits

        Private coordinateUnitsFieldSpecified As Boolean

        ''' <summary>
        ''' Each kind of entry has its own array. Entries are grouped by kind in the XML, so text
        ''' and graphic entries can't be interleaved.
        ''' </summary>
        Private textEntriesField() As CustomLabelTextEntry

        Private graphicEntriesField() As CustomLabelGraphicEntry

        Private boxEntriesField() As CustomLabelBoxEntry

        Private textBoxEntriesField() As CustomLabelTextBoxEntry

        Private barcodeEntriesField() As CustomLabelBarcodeEntry

        Public Property CoordinateUnits() As CustomLabelCoordinateUnits
            Get
                Return Me.coordinateUnitsField
            End Get
            Set(value As CustomLabelCoordinateUnits)
                Me.coordinateUnitsField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates CoordinateUnits.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CoordinateUnitsSpecified() As Boolean
            Get
                Return Me.coordinateUnitsFieldSpecified
            End Get
            Set(value As Boolean)
                Me.coordinateUnitsFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened array, written as repeated TextEntries elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TextEntries")>  _
        Public Property TextEntries() As CustomLabelTextEntry()
            Get
                Return Me.textEntriesField
            End Get
            Set(value() As CustomLabelTextEntry)
                Me.textEntriesField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened array, written as repeated GraphicEntries elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GraphicEntries")>  _
        Public Property GraphicEntries() As CustomLabelGraphicEntry()
            Get
                Return Me.graphicEntriesField
            End Get
            Set(value() As CustomLabelGraphicEntry)
                Me.graphicEntriesField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened array, written as repeated BoxEntries elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BoxEntries")>  _
        Public Property BoxEntries() As CustomLabelBoxEntry()
            Get
                Return Me.boxEntriesField
            End Get
            Set(value() As CustomLabelBoxEntry)
                Me.boxEntriesField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened array, written as repeated TextBoxEntries elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TextBoxEntries")>  _
        Public Property TextBoxEntries() As CustomLabelTextBoxEntry()
            Get
                Return Me.textBoxEntriesField
            End Get
            Set(value() As CustomLabelTextBoxEntry)
                Me.textBoxEntriesField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened array, written as repeated BarcodeEntries elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BarcodeEntries")>  _
        Public Property BarcodeEntries() As CustomLabelBarcodeEntry()
            Get
                Return Me.barcodeEntriesField
            End Get
            Set(value() As CustomLabelBarcodeEntry)
                Me.barcodeEntriesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One text item on a custom label: a position, a format string with data field names, font
    ''' choices, and an optional rotation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelTextEntry

        ''' <summary>
        ''' Stored by reference. One CustomLabelPosition shared by two entries means that moving one
        ''' also moves the other.
        ''' </summary>
        Private positionField As CustomLabelPosition

        Private formatField As String

        ''' <summary>
        ''' Each name is written as its own DataFields element, in array order.
        ''' </summary>
        Private dataFieldsField() As String

        ''' <summary>
        ''' Both this and fontNameField are sent when both are set. Nothing here picks one.
        ''' </summary>
        Private thermalFontIdField As String

        Private fontNameField As String

        ''' <summary>
        ''' Text declared as xs:positiveInteger on its property. For example, the size 12 is
        ''' assigned as "12".
        ''' </summary>
        Private fontSizeField As String

        ''' <summary>
        ''' Optional, and gated by rotationFieldSpecified.
        ''' </summary>
        Private rotationField As RotationType

        Private rotationFieldSpecified As Boolean

        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set(value As String)
                Me.formatField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened String array. The item order is preserved, which matters when Format refers to
        ''' the fields by position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")>  _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(value() As String)
                Me.dataFieldsField = value
            End Set
        End Property

        Public Property ThermalFontId() As String
            Get
                Return Me.thermalFontIdField
            End Get
            Set(value As String)
                Me.thermalFontIdField = value
            End Set
        End Property

        Public Property FontName() As String
            Get
                Return Me.fontNameField
            End Get
            Set(value As String)
                Me.fontNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Only the schema type is set here. Any numeric checking is left to the receiver.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property FontSize() As String
            Get
                Return Me.fontSizeField
            End Get
            Set(value As String)
                Me.fontSizeField = value
            End Set
        End Property

        Public Property Rotation() As RotationType
            Get
                Return Me.rotationField
            End Get
            Set(value As RotationType)
                Me.rotationField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates Rotation.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RotationSpecified() As Boolean
            Get
                Return Me.rotationFieldSpecified
            End Get
            Set(value As Boolean)
                Me.rotationFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A point on a custom label. The two coordinates use different CLR types, so they behave
    ''' differently when left unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelPosition

        ''' <summary>
        ''' Text declared as xs:nonNegativeInteger. It is dropped from the XML when Nothing.
        ''' </summary>
        Private xField As String

        ''' <summary>
        ''' An Integer with no Specified companion, so Y is always written. For example, New
        ''' CustomLabelPosition with X = "10" writes X 10 and Y 0, and with X left Nothing it writes
        ''' only Y 0.
        ''' </summary>
        Private yField As Integer

        ''' <summary>
        ''' The value is passed as text, so "10" is written unchanged, with no numeric check in this
        ''' class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property X() As String
            Get
                Return Me.xField
            End Get
            Set(value As String)
                Me.xField = value
            End Set
        End Property

        Public Property Y() As Integer
            Get
                Return Me.yField
            End Get
            Set(value As Integer)
                Me.yField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A graphic placed at a position. It can name a printer-stored graphic id, a graphic file
    ''' name, or both, and this class does not choose between them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelGraphicEntry

        Private positionField As CustomLabelPosition

        Private printerGraphicIdField As String

        ''' <summary>
        ''' Passed through as text. This class never opens or checks the file it names.
        ''' </summary>
        Private fileGraphicFullNameField As String

        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        Public Property PrinterGraphicId() As String
            Get
                Return Me.printerGraphicIdField
            End Get
            Set(value As String)
                Me.printerGraphicIdField = value
            End Set
        End Property

        Public Property FileGraphicFullName() As String
            Get
                Return Me.fileGraphicFullNameField
            End Get
            Set(value As String)
                Me.fileGraphicFullNameField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A box defined by two corner positions. The class does not compare the corners, so their
    ''' relative placement is left to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelBoxEntry

        ''' <summary>
        ''' Stored by reference, like every position here. Because each CustomLabelPosition always
        ''' writes Y, an assigned corner always produces at least a Y element.
        ''' </summary>
        Private topLeftCornerField As CustomLabelPosition

        ''' <summary>
        ''' This may be the same object as topLeftCornerField if the caller assigns one instance to
        ''' both. Both corners would then serialize identically.
        ''' </summary>
        Private bottomRightCornerField As CustomLabelPosition

        Public Property TopLeftCorner() As CustomLabelPosition
            Get
                Return Me.topLeftCornerField
            End Get
            Set(value As CustomLabelPosition)
                Me.topLeftCornerField = value
            End Set
        End Property

        Public Property BottomRightCorner() As CustomLabelPosition
            Get
                Return Me.bottomRightCornerField
            End Get
            Set(value As CustomLabelPosition)
                Me.bottomRightCornerField = value
            End Set
        End Property
    End Class

End Namespace
