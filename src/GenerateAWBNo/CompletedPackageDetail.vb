' Declares data classes that XmlSerializer maps to and from XML elements in one shared namespace,
' covering a completed package's results: discounts, rebates, surcharges and taxes, handling
' charges, labels and documents, barcodes, operational instructions and per-package rating. None
' of the classes holds logic; each public property only reads or writes one private field, and the
' serializer walks these properties to build or fill nested objects. CompletedPackageDetail links
' to PackageRating, PackageOperationalDetail and ShippingDocument, and those in turn link to
' PackageRateDetails, PackageBarcodes and ShippingDocumentPart. Each value-typed member is paired
' with an XmlIgnore Boolean ...Specified flag that decides whether its element exists, so code
' that fills or reads these objects must set or check both halves. Array members are written as
' repeated sibling elements with no wrapper, and several numbers are held as strings because they
' map to XSD integer types.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace GenerateAWBNo

    ''' <summary>
    ''' Holds one discount on a rate as a type, text, a money amount and a percentage. The XmlType
    ''' attribute puts its elements in the shared service namespace, so changing that string stops
    ''' the serializer from matching elements in messages. Serializable also allows runtime
    ''' serialization, and DebuggerStepThrough makes the debugger step over its accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class RateDiscount

        ''' <summary>
        ''' An unset instance holds the enum's zero value, so the value alone cannot show whether a
        ''' discount type was sent; the paired flag decides that.
        ''' </summary>
        Private rateDiscountTypeField As RateDiscountType

        Private rateDiscountTypeFieldSpecified As Boolean

        Private descriptionField As String

        Private amountField As Money

        Private percentField As Decimal

        Private percentFieldSpecified As Boolean

        Public Property RateDiscountType() As RateDiscountType
            Get
                Return Me.rateDiscountTypeField
            End Get
            Set
                Me.rateDiscountTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer treats a Boolean property named after a member plus Specified as that
        ''' member's presence flag. When it is False, the RateDiscountType element is left out of
        ''' the output. On reading, it is set True only if the element was present. XmlIgnore keeps
        ''' the flag itself from being written as an element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateDiscountTypeSpecified() As Boolean
            Get
                Return Me.rateDiscountTypeFieldSpecified
            End Get
            Set
                Me.rateDiscountTypeFieldSpecified = value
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

        ''' <summary>
        ''' Money is a reference type here, so no flag is needed: Nothing means the Amount element
        ''' is omitted.
        ''' </summary>
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal defaults to 0, so a real 0 percent and a missing percentage look the same unless
        ''' PercentSpecified is read.
        ''' </summary>
        Public Property Percent() As Decimal
            Get
                Return Me.percentField
            End Get
            Set
                Me.percentField = value
            End Set
        End Property

        ''' <summary>
        ''' For example, setting Percent to 12.5 while leaving this False writes no Percent element
        ''' at all, and the value is lost on serialization, so set both together.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentSpecified() As Boolean
            Get
                Return Me.percentFieldSpecified
            End Get
            Set
                Me.percentFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has the same shape as RateDiscount, with RebateType in place of the discount type. They are
    ''' separate classes, so a change made to one is not picked up by the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Rebate

        Private rebateTypeField As RebateType

        Private rebateTypeFieldSpecified As Boolean

        Private descriptionField As String

        Private amountField As Money

        Private percentField As Decimal

        Private percentFieldSpecified As Boolean

        Public Property RebateType() As RebateType
            Get
                Return Me.rebateTypeField
            End Get
            Set
                Me.rebateTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same presence rule as the other flags: after deserializing, False means
        ''' RebateType holds only its default and was not in the message.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RebateTypeSpecified() As Boolean
            Get
                Return Me.rebateTypeFieldSpecified
            End Get
            Set
                Me.rebateTypeFieldSpecified = value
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

        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property

        Public Property Percent() As Decimal
            Get
                Return Me.percentField
            End Get
            Set
                Me.percentField = value
            End Set
        End Property

        ''' <summary>
        ''' Controls whether Percent is written. A message that omits the percentage leaves this
        ''' False and Percent at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentSpecified() As Boolean
            Get
                Return Me.percentFieldSpecified
            End Get
            Set
                Me.percentFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one surcharge with two optional enums, each with its own flag, plus text and a money
    ''' amount. Unlike the discount and rebate classes, it has no percentage member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Surcharge

        Private surchargeTypeField As SurchargeType

        Private surchargeTypeFieldSpecified As Boolean

        Private levelField As SurchargeLevelType

        Private levelFieldSpecified As Boolean

        Private descriptionField As String

        Private amountField As Money

        Public Property SurchargeType() As SurchargeType
            Get
                Return Me.surchargeTypeField
            End Get
            Set
                Me.surchargeTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Each optional enum has an independent flag, so SurchargeType can be present while Level
        ''' is absent, or the reverse.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SurchargeTypeSpecified() As Boolean
            Get
                Return Me.surchargeTypeFieldSpecified
            End Get
            Set
                Me.surchargeTypeFieldSpecified = value
            End Set
        End Property

        Public Property Level() As SurchargeLevelType
            Get
                Return Me.levelField
            End Get
            Set
                Me.levelField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be set True along with Level when building an object by hand; otherwise only
        ''' SurchargeType, Description and Amount reach the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LevelSpecified() As Boolean
            Get
                Return Me.levelFieldSpecified
            End Get
            Set
                Me.levelFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A String is a reference type, so Nothing here omits the element without any flag.
        ''' </summary>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries one tax line as a type, text and an amount. Only TaxType needs a presence flag,
    ''' since the other two members are reference types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Tax

        Private taxTypeField As TaxType

        Private taxTypeFieldSpecified As Boolean

        Private descriptionField As String

        Private amountField As Money

        Public Property TaxType() As TaxType
            Get
                Return Me.taxTypeField
            End Get
            Set
                Me.taxTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Check this before trusting TaxType, because an absent element leaves the enum at its
        ''' zero value rather than Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxTypeSpecified() As Boolean
            Get
                Return Me.taxTypeFieldSpecified
            End Get
            Set
                Me.taxTypeFieldSpecified = value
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

        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups the EdtTaxDetail entries for one HarmonizedCode string. The class does not check that
    ''' the code is well formed or that Taxes has any entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class EdtCommodityTax

        Private harmonizedCodeField As String

        Private taxesField() As EdtTaxDetail

        Public Property HarmonizedCode() As String
            Get
                Return Me.harmonizedCodeField
            End Get
            Set
                Me.harmonizedCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' With no wrapper, each array item is written as its own sibling Taxes element, in array
        ''' order, and a Nothing array writes none. For example, two items produce two consecutive
        ''' Taxes elements directly inside this type's element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As EdtTaxDetail()
            Get
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one computed tax for a commodity: its type and effective date, a name, the taxable
    ''' base, text, a formula string and the resulting amount. Only the enum and the date are value
    ''' types, so only those two carry Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class EdtTaxDetail

        Private taxTypeField As EdtTaxType

        Private taxTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Date defaults to its minimum value, so without the paired flag an unset date cannot be
        ''' told apart from a real one.
        ''' </summary>
        Private effectiveDateField As Date

        Private effectiveDateFieldSpecified As Boolean

        Private nameField As String

        Private taxableValueField As Money

        Private descriptionField As String

        Private formulaField As String

        Private amountField As Money

        Public Property TaxType() As EdtTaxType
            Get
                Return Me.taxTypeField
            End Get
            Set
                Me.taxTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxTypeSpecified() As Boolean
            Get
                Return Me.taxTypeFieldSpecified
            End Get
            Set
                Me.taxTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' DataType date tells XmlSerializer to write only the calendar day in XSD date form. Any
        ''' time of day on the Date is dropped, and a value read back has its time at midnight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to False, so EffectiveDate is not written until this is set True, even after a
        ''' date has been assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EffectiveDateSpecified() As Boolean
            Get
                Return Me.effectiveDateFieldSpecified
            End Get
            Set
                Me.effectiveDateFieldSpecified = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        Public Property TaxableValue() As Money
            Get
                Return Me.taxableValueField
            End Get
            Set
                Me.taxableValueField = value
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

        ''' <summary>
        ''' Kept as plain text. Nothing in this class parses or evaluates it, and Amount is not
        ''' computed from TaxableValue here.
        ''' </summary>
        Public Property Formula() As String
            Get
                Return Me.formulaField
            End Get
            Set
                Me.formulaField = value
            End Set
        End Property

        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds four money amounts for handling charges; each element appears only when its field is
    ''' not Nothing. The class does not add the fixed and percent parts or compare them with
    ''' TotalCustomerCharge, so any such relation comes only from the data supplied.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class VariableHandlingCharges

        Private variableHandlingChargeField As Money

        Private fixedVariableHandlingChargeField As Money

        Private percentVariableHandlingChargeField As Money

        Private totalCustomerChargeField As Money

        Public Property VariableHandlingCharge() As Money
            Get
                Return Me.variableHandlingChargeField
            End Get
            Set
                Me.variableHandlingChargeField = value
            End Set
        End Property

        Public Property FixedVariableHandlingCharge() As Money
            Get
                Return Me.fixedVariableHandlingChargeField
            End Get
            Set
                Me.fixedVariableHandlingChargeField = value
            End Set
        End Property

        Public Property PercentVariableHandlingCharge() As Money
            Get
                Return Me.percentVariableHandlingChargeField
            End Get
            Set
                Me.percentVariableHandlingChargeField = value
            End Set
        End Property

        Public Property TotalCustomerCharge() As Money
            Get
                Return Me.totalCustomerChargeField
            End Get
            Set
                Me.totalCustomerChargeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a holding location's contact and address with an optional location type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedHoldAtLocationDetail

        Private holdingLocationField As ContactAndAddress

        Private holdingLocationTypeField As FedExLocationType

        Private holdingLocationTypeFieldSpecified As Boolean

        Public Property HoldingLocation() As ContactAndAddress
            Get
                Return Me.holdingLocationField
            End Get
            Set
                Me.holdingLocationField = value
            End Set
        End Property

        Public Property HoldingLocationType() As FedExLocationType
            Get
                Return Me.holdingLocationTypeField
            End Get
            Set
                Me.holdingLocationTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for HoldingLocationType. Leave it False when there is no type to send, so
        ''' the enum's zero value is not written as if it were real.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HoldingLocationTypeSpecified() As Boolean
            Get
                Return Me.holdingLocationTypeFieldSpecified
            End Get
            Set
                Me.holdingLocationTypeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a FolderId string and the upload document references tied to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedEtdDetail

        Private folderIdField As String

        Private uploadDocumentReferenceDetailsField() As UploadDocumentReferenceDetail

        Public Property FolderId() As String
            Get
                Return Me.folderIdField
            End Get
            Set
                Me.folderIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as repeated UploadDocumentReferenceDetails elements in array order, with no
        ''' wrapper. Code that reads it should allow for Nothing when no such element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("UploadDocumentReferenceDetails")>  _
        Public Property UploadDocumentReferenceDetails() As UploadDocumentReferenceDetail()
            Get
                Return Me.uploadDocumentReferenceDetailsField
            End Get
            Set
                Me.uploadDocumentReferenceDetailsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one returned document: its type, localizations, grouping, disposition, access
    ''' reference, image format, resolution, copy count and image parts. Four enum members each pair
    ''' with a Specified flag, and Resolution and CopiesToPrint are strings because they map to an
    ''' XSD integer type. The same class serves as CompletedPackageDetail.Label, as each
    ''' PackageDocuments entry and as AssociatedShipmentDetail.Label.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShippingDocument

        Private typeField As ReturnedShippingDocumentType

        Private typeFieldSpecified As Boolean

        Private localizationsField() As Localization

        Private groupingField As ShippingDocumentGroupingType

        Private groupingFieldSpecified As Boolean

        Private shippingDocumentDispositionField As ShippingDocumentDispositionType

        Private shippingDocumentDispositionFieldSpecified As Boolean

        Private accessReferenceField As String

        Private imageTypeField As ShippingDocumentImageType

        Private imageTypeFieldSpecified As Boolean

        Private resolutionField As String

        Private copiesToPrintField As String

        Private partsField() As ShippingDocumentPart

        Public Property Type() As ReturnedShippingDocumentType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        ''' <summary>
        ''' When False, Type is not written. A reader that skips this check would treat a missing
        ''' type as the enum's zero value.
        ''' </summary>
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
        ''' Each Localization becomes its own Localizations element in array order. With no wrapper,
        ''' both a Nothing array and an empty one write no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Localizations")>  _
        Public Property Localizations() As Localization()
            Get
                Return Me.localizationsField
            End Get
            Set
                Me.localizationsField = value
            End Set
        End Property

        Public Property Grouping() As ShippingDocumentGroupingType
            Get
                Return Me.groupingField
            End Get
            Set
                Me.groupingField = value
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for Grouping. It is set independently of the other flags in this class, so
        ''' any mix of present and absent enums is allowed.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GroupingSpecified() As Boolean
            Get
                Return Me.groupingFieldSpecified
            End Get
            Set
                Me.groupingFieldSpecified = value
            End Set
        End Property

        Public Property ShippingDocumentDisposition() As ShippingDocumentDispositionType
            Get
                Return Me.shippingDocumentDispositionField
            End Get
            Set
                Me.shippingDocumentDispositionField = value
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for ShippingDocumentDisposition; on reading, it is True only if that
        ''' element was in the message.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShippingDocumentDispositionSpecified() As Boolean
            Get
                Return Me.shippingDocumentDispositionFieldSpecified
            End Get
            Set
                Me.shippingDocumentDispositionFieldSpecified = value
            End Set
        End Property

        Public Property AccessReference() As String
            Get
                Return Me.accessReferenceField
            End Get
            Set
                Me.accessReferenceField = value
            End Set
        End Property

        Public Property ImageType() As ShippingDocumentImageType
            Get
                Return Me.imageTypeField
            End Get
            Set
                Me.imageTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for ImageType. When it is False, this object alone does not say which
        ''' format the bytes in Parts use.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeFieldSpecified
            End Get
            Set
                Me.imageTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer maps the XSD nonNegativeInteger type to String, so the number stays as
        ''' text and callers must parse it. For example, "200" read with Integer.Parse gives 200.
        ''' Nothing omits the element, so no flag is needed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Resolution() As String
            Get
                Return Me.resolutionField
            End Get
            Set
                Me.resolutionField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same string mapping as Resolution. The property itself stores whatever text it
        ''' is given and does not check that it is a count.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property CopiesToPrint() As String
            Get
                Return Me.copiesToPrintField
            End Get
            Set
                Me.copiesToPrintField = value
            End Set
        End Property

        ''' <summary>
        ''' Each part is written as its own Parts element in array order, and each carries its own
        ''' sequence number string and image bytes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Parts")>  _
        Public Property Parts() As ShippingDocumentPart()
            Get
                Return Me.partsField
            End Get
            Set
                Me.partsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one piece of a document image together with its sequence number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShippingDocumentPart

        Private documentPartSequenceNumberField As String

        Private imageField() As Byte

        ''' <summary>
        ''' positiveInteger maps to String, so the sequence number is text. Parse it before
        ''' comparing, because as strings "10" sorts before "9".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property DocumentPartSequenceNumber() As String
            Get
                Return Me.documentPartSequenceNumberField
            End Get
            Set
                Me.documentPartSequenceNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' base64Binary makes XmlSerializer write the bytes as Base64 text and decode them again on
        ''' reading. Every 3 bytes become 4 characters, so a 3,000-byte image is sent as 4,000
        ''' characters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Image() As Byte()
            Get
                Return Me.imageField
            End Get
            Set
                Me.imageField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes a shipment linked to this one: its type, both parties, service and packaging,
    ''' tracking id, references, shipment and package operational details, and its own label. It
    ''' reuses PackageOperationalDetail and ShippingDocument, so changing those classes also changes
    ''' how this one is serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class AssociatedShipmentDetail

        Private typeField As AssociatedShipmentType

        Private typeFieldSpecified As Boolean

        Private senderField As Party

        Private recipientField As Party

        Private serviceTypeField As ServiceType

        Private serviceTypeFieldSpecified As Boolean

        Private packagingTypeField As PackagingType

        Private packagingTypeFieldSpecified As Boolean

        Private trackingIdField As TrackingId

        Private customerReferencesField() As CustomerReference

        Private shipmentOperationalDetailField As ShipmentOperationalDetail

        Private packageOperationalDetailField As PackageOperationalDetail

        Private labelField As ShippingDocument

        Public Property Type() As AssociatedShipmentType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        ''' <summary>
        ''' True after reading only if the message named the association type; check it before
        ''' branching on Type.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property

        Public Property Sender() As Party
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property

        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property

        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' ServiceType and PackagingType each have their own flag. Setting the enum without setting
        ''' this flag leaves it out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ServiceTypeSpecified() As Boolean
            Get
                Return Me.serviceTypeFieldSpecified
            End Get
            Set
                Me.serviceTypeFieldSpecified = value
            End Set
        End Property

        Public Property PackagingType() As PackagingType
            Get
                Return Me.packagingTypeField
            End Get
            Set
                Me.packagingTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for PackagingType, independent of ServiceTypeSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingTypeSpecified() As Boolean
            Get
                Return Me.packagingTypeFieldSpecified
            End Get
            Set
                Me.packagingTypeFieldSpecified = value
            End Set
        End Property

        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set
                Me.trackingIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as repeated CustomerReferences elements with no wrapper, and a Nothing array
        ''' writes none. Reading code should allow for Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerReferences")>  _
        Public Property CustomerReferences() As CustomerReference()
            Get
                Return Me.customerReferencesField
            End Get
            Set
                Me.customerReferencesField = value
            End Set
        End Property

        Public Property ShipmentOperationalDetail() As ShipmentOperationalDetail
            Get
                Return Me.shipmentOperationalDetailField
            End Get
            Set
                Me.shipmentOperationalDetailField = value
            End Set
        End Property

        Public Property PackageOperationalDetail() As PackageOperationalDetail
            Get
                Return Me.packageOperationalDetailField
            End Get
            Set
                Me.packageOperationalDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds a whole ShippingDocument, so the linked shipment's label image arrives as bytes in
        ''' that document's Parts.
        ''' </summary>
        Public Property Label() As ShippingDocument
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Gathers per-package handling data: a handling text string, numbered instructions, barcodes
    ''' and a ground service code. The same class appears as
    ''' CompletedPackageDetail.OperationalDetail and as
    ''' AssociatedShipmentDetail.PackageOperationalDetail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class PackageOperationalDetail

        Private astraHandlingTextField As String

        Private operationalInstructionsField() As OperationalInstruction

        Private barcodesField As PackageBarcodes

        Private groundServiceCodeField As String

        Public Property AstraHandlingText() As String
            Get
                Return Me.astraHandlingTextField
            End Get
            Set
                Me.astraHandlingTextField = value
            End Set
        End Property

        ''' <summary>
        ''' Each OperationalInstruction is its own OperationalInstructions element, written in array
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OperationalInstructions")>  _
        Public Property OperationalInstructions() As OperationalInstruction()
            Get
                Return Me.operationalInstructionsField
            End Get
            Set
                Me.operationalInstructionsField = value
            End Set
        End Property

        ''' <summary>
        ''' Points to a single PackageBarcodes holder rather than an array, so binary and string
        ''' barcodes sit under one Barcodes element.
        ''' </summary>
        Public Property Barcodes() As PackageBarcodes
            Get
                Return Me.barcodesField
            End Get
            Set
                Me.barcodesField = value
            End Set
        End Property

        Public Property GroundServiceCode() As String
            Get
                Return Me.groundServiceCodeField
            End Get
            Set
                Me.groundServiceCodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs an optional instruction number with its text content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class OperationalInstruction

        ''' <summary>
        ''' Integer defaults to 0, so NumberSpecified is what tells an instruction numbered 0 apart
        ''' from an unnumbered one.
        ''' </summary>
        Private numberField As Integer

        Private numberFieldSpecified As Boolean

        Private contentField As String

        Public Property Number() As Integer
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for Number. When it is False, only Content is written; on reading, it is
        ''' True only if the Number element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NumberSpecified() As Boolean
            Get
                Return Me.numberFieldSpecified
            End Get
            Set
                Me.numberFieldSpecified = value
            End Set
        End Property

        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds two separate arrays, one for barcodes whose value is bytes and one for barcodes whose
    ''' value is text. Nothing here ties an entry in one array to an entry in the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class PackageBarcodes

        Private binaryBarcodesField() As BinaryBarcode

        Private stringBarcodesField() As StringBarcode

        ''' <summary>
        ''' Each BinaryBarcode is written as its own BinaryBarcodes element, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BinaryBarcodes")>  _
        Public Property BinaryBarcodes() As BinaryBarcode()
            Get
                Return Me.binaryBarcodesField
            End Get
            Set
                Me.binaryBarcodesField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same repeated-element form as BinaryBarcodes, and either array may be Nothing
        ''' independently of the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("StringBarcodes")>  _
        Public Property StringBarcodes() As StringBarcode()
            Get
                Return Me.stringBarcodesField
            End Get
            Set
                Me.stringBarcodesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a barcode whose value is raw bytes, tagged with an optional type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class BinaryBarcode

        Private typeField As BinaryBarcodeType

        Private typeFieldSpecified As Boolean

        Private valueField() As Byte

        Public Property Type() As BinaryBarcodeType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        ''' <summary>
        ''' Without this flag set, Type holds only the enum's zero value and is not written.
        ''' </summary>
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
        ''' base64Binary sends the bytes as Base64 text and returns the same bytes on reading; a
        ''' Nothing array omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Value() As Byte()
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The text counterpart of BinaryBarcode: it has the same optional type flag, but Value is a
    ''' plain string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class StringBarcode

        Private typeField As StringBarcodeType

        Private typeFieldSpecified As Boolean

        Private valueField As String

        Public Property Type() As StringBarcodeType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for Type. It is separate from BinaryBarcode's flag because the two classes
        ''' use different enums.
        ''' </summary>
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
        ''' Nothing omits the element, while an empty string is written as an empty Value element,
        ''' so the two are not the same in the XML.
        ''' </summary>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a collection amount and an optional adjustment type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedCodDetail

        Private collectionAmountField As Money

        Private adjustmentTypeField As CodAdjustmentType

        Private adjustmentTypeFieldSpecified As Boolean

        Public Property CollectionAmount() As Money
            Get
                Return Me.collectionAmountField
            End Get
            Set
                Me.collectionAmountField = value
            End Set
        End Property

        Public Property AdjustmentType() As CodAdjustmentType
            Get
                Return Me.adjustmentTypeField
            End Get
            Set
                Me.adjustmentTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' AdjustmentType is written only when this is True. A reader seeing False should not treat
        ''' the enum's zero value as a real adjustment.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AdjustmentTypeSpecified() As Boolean
            Get
                Return Me.adjustmentTypeFieldSpecified
            End Get
            Set
                Me.adjustmentTypeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Collects what is returned for one package: sequence and group numbers, tracking ids,
    ''' oversize class, rating, operational data, a label and further documents, Cod return data,
    ''' signature option, dry ice weight and hazardous details. Only OversizeClass and
    ''' SignatureOption carry Specified flags; the other members have none. It is the class that
    ''' ties PackageRating, PackageOperationalDetail and ShippingDocument together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedPackageDetail

        Private sequenceNumberField As String

        Private trackingIdsField() As TrackingId

        Private groupNumberField As String

        Private oversizeClassField As OversizeClassType

        Private oversizeClassFieldSpecified As Boolean

        Private packageRatingField As PackageRating

        Private operationalDetailField As PackageOperationalDetail

        Private labelField As ShippingDocument

        Private packageDocumentsField() As ShippingDocument

        Private codReturnDetailField As CodReturnPackageDetail

        Private signatureOptionField As SignatureOptionType

        Private signatureOptionFieldSpecified As Boolean

        Private dryIceWeightField As Weight

        Private hazardousPackageDetailField As CompletedHazardousPackageDetail

        ''' <summary>
        ''' The package's sequence number as text, because positiveInteger maps to String. Parse it
        ''' before doing arithmetic; as strings, "10" compares less than "2".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' A package can carry several tracking ids, each written as its own TrackingIds element,
        ''' and a Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TrackingIds")>  _
        Public Property TrackingIds() As TrackingId()
            Get
                Return Me.trackingIdsField
            End Get
            Set
                Me.trackingIdsField = value
            End Set
        End Property

        ''' <summary>
        ''' nonNegativeInteger maps to String, so unlike SequenceNumber, a text of "0" fits the XSD
        ''' type here. The property stores whatever string it is given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupNumber() As String
            Get
                Return Me.groupNumberField
            End Get
            Set
                Me.groupNumberField = value
            End Set
        End Property

        Public Property OversizeClass() As OversizeClassType
            Get
                Return Me.oversizeClassField
            End Get
            Set
                Me.oversizeClassField = value
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for OversizeClass. Leave it False when there is no value to send, so the
        ''' enum's zero value is not written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OversizeClassSpecified() As Boolean
            Get
                Return Me.oversizeClassFieldSpecified
            End Get
            Set
                Me.oversizeClassFieldSpecified = value
            End Set
        End Property

        Public Property PackageRating() As PackageRating
            Get
                Return Me.packageRatingField
            End Get
            Set
                Me.packageRatingField = value
            End Set
        End Property

        Public Property OperationalDetail() As PackageOperationalDetail
            Get
                Return Me.operationalDetailField
            End Get
            Set
                Me.operationalDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds one ShippingDocument, while PackageDocuments below holds any number of further
        ''' ones as repeated PackageDocuments elements.
        ''' </summary>
        Public Property Label() As ShippingDocument
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PackageDocuments")>  _
        Public Property PackageDocuments() As ShippingDocument()
            Get
                Return Me.packageDocumentsField
            End Get
            Set
                Me.packageDocumentsField = value
            End Set
        End Property

        Public Property CodReturnDetail() As CodReturnPackageDetail
            Get
                Return Me.codReturnDetailField
            End Get
            Set
                Me.codReturnDetailField = value
            End Set
        End Property

        Public Property SignatureOption() As SignatureOptionType
            Get
                Return Me.signatureOptionField
            End Get
            Set
                Me.signatureOptionField = value
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for SignatureOption; after reading, it is True only when the message
        ''' carried that element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SignatureOptionSpecified() As Boolean
            Get
                Return Me.signatureOptionFieldSpecified
            End Get
            Set
                Me.signatureOptionFieldSpecified = value
            End Set
        End Property

        Public Property DryIceWeight() As Weight
            Get
                Return Me.dryIceWeightField
            End Get
            Set
                Me.dryIceWeightField = value
            End Set
        End Property

        Public Property HazardousPackageDetail() As CompletedHazardousPackageDetail
            Get
                Return Me.hazardousPackageDetailField
            End Get
            Set
                Me.hazardousPackageDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a package's rating: an optional rate type, an effective net discount and the list of
    ''' rate details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class PackageRating

        Private actualRateTypeField As ReturnedRateType

        Private actualRateTypeFieldSpecified As Boolean

        Private effectiveNetDiscountField As Money

        Private packageRateDetailsField() As PackageRateDetail

        Public Property ActualRateType() As ReturnedRateType
            Get
                Return Me.actualRateTypeField
            End Get
            Set
                Me.actualRateTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for ActualRateType; check it before relying on that value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ActualRateTypeSpecified() As Boolean
            Get
                Return Me.actualRateTypeFieldSpecified
            End Get
            Set
                Me.actualRateTypeFieldSpecified = value
            End Set
        End Property

        Public Property EffectiveNetDiscount() As Money
            Get
                Return Me.effectiveNetDiscountField
            End Get
            Set
                Me.effectiveNetDiscountField = value
            End Set
        End Property

        ''' <summary>
        ''' Each PackageRateDetail is written as its own PackageRateDetails element. The array may
        ''' hold several details, and nothing here marks which one matches ActualRateType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PackageRateDetails")>  _
        Public Property PackageRateDetails() As PackageRateDetail()
            Get
                Return Me.packageRateDetailsField
            End Get
            Set
                Me.packageRateDetailsField = value
            End Set
        End Property
    End Class

End Namespace
