' Plain data holders that XmlSerializer writes and reads for the customs, commodity, freight line
' item and liability parts of a shipping web service request. CustomsClearanceDetail is the root
' of the customs branch. It holds brokers, an importer of record, a duties payment, a commercial
' invoice and an array of Commodity objects, and each Commodity can nest measures, excise
' conditions and a NaftaCommodityDetail. Every property only reads or writes its backing field, so
' nothing here validates, copies or computes values. Value-typed members have a companion
' ...Specified flag that the serializer checks, so a caller must set that flag along with the
' value or the element is left out of the XML.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace GenerateAWBNo

    ''' <summary>
    ''' Pairs a coverage type with a money amount. The XmlType namespace must match the service
    ''' schema's namespace exactly; if it differs, the serializer writes elements the service does
    ''' not recognise, and on reading it skips the incoming elements as unknown. Serializable also
    ''' allows runtime serialization outside XML, and DebuggerStepThrough makes the debugger step
    ''' over these accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class LiabilityCoverageDetail

        ''' <summary>
        ''' An enum is a value type and cannot be null, so until it is set it holds the enum's zero
        ''' value. That value only reaches the XML when coverageTypeFieldSpecified is True.
        ''' </summary>
        Private coverageTypeField As LiabilityCoverageType

        Private coverageTypeFieldSpecified As Boolean

        Private coverageAmountField As Money

        Public Property CoverageType() As LiabilityCoverageType
            Get
                Return Me.coverageTypeField
            End Get
            Set
                Me.coverageTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer recognises the Name plus
        ''' Specified pattern: it writes CoverageType only while this is True, and it sets this to
        ''' True when it reads a CoverageType element. Example: CoverageType assigned but this flag
        ''' left False produces no CoverageType element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CoverageTypeSpecified() As Boolean
            Get
                Return Me.coverageTypeFieldSpecified
            End Get
            Set
                Me.coverageTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Money is a reference type, so no flag is needed. A Nothing value leaves the element out,
        ''' and any assigned object is written with whatever it holds.
        ''' </summary>
        Public Property CoverageAmount() As Money
            Get
                Return Me.coverageAmountField
            End Get
            Set
                Me.coverageAmountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Three measurements and a unit. Units has no Specified flag, so it is always serialized, even
    ''' when it was never assigned; in that case it holds the enum's zero value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Dimensions

        Private lengthField As String

        Private widthField As String

        Private heightField As String

        Private unitsField As LinearUnits

        ''' <summary>
        ''' The schema type is nonNegativeInteger, but the property is a String. The text should
        ''' therefore be a plain digit string such as "30", because this property does not check the
        ''' format. A Nothing value leaves the element out. Width and Height below follow the same
        ''' rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Length() As String
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Width() As String
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Height() As String
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property

        ''' <summary>
        ''' Always emitted because it has no Specified flag. If a caller assigns only the three
        ''' lengths, the default enum value is still sent as the unit.
        ''' </summary>
        Public Property Units() As LinearUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Both members are enums guarded by flags. An instance with neither flag set therefore
    ''' serializes to an empty element, and the service receives no special service and no payment
    ''' role.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class FreightSpecialServicePayment

        ''' <summary>
        ''' Holds the enum's zero value until it is assigned. It is sent only while
        ''' specialServiceFieldSpecified is True.
        ''' </summary>
        Private specialServiceField As ShipmentSpecialServiceType

        Private specialServiceFieldSpecified As Boolean

        Private paymentTypeField As FreightShipmentRoleType

        Private paymentTypeFieldSpecified As Boolean

        Public Property SpecialService() As ShipmentSpecialServiceType
            Get
                Return Me.specialServiceField
            End Get
            Set
                Me.specialServiceField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be set to True together with SpecialService. Assigning the enum alone does not put
        ''' it into the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SpecialServiceSpecified() As Boolean
            Get
                Return Me.specialServiceFieldSpecified
            End Get
            Set
                Me.specialServiceFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of SpecialService. Each of the two enums has its own flag, so either can be
        ''' sent without the other.
        ''' </summary>
        Public Property PaymentType() As FreightShipmentRoleType
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Controls only whether PaymentType is emitted. XmlIgnore keeps the flag itself out of the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PaymentTypeSpecified() As Boolean
            Get
                Return Me.paymentTypeFieldSpecified
            End Get
            Set
                Me.paymentTypeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes one freight line. Its value-type members (class, customer-provided marker,
    ''' packaging, hazardous option) are each guarded by a ...Specified flag. Its counts are digit
    ''' strings, and its nested Weight, Dimensions and Volume objects are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class FreightShipmentLineItem

        ''' <summary>
        ''' Holds the enum's zero value until it is set. That value only leaves this object when
        ''' freightClassFieldSpecified is True.
        ''' </summary>
        Private freightClassField As FreightClassType

        Private freightClassFieldSpecified As Boolean

        ''' <summary>
        ''' A Boolean can be False either because it was never set or because it was set
        ''' deliberately. Only the flag separates the two cases: to send an explicit False, set
        ''' ClassProvidedByCustomerSpecified to True and leave this value False.
        ''' </summary>
        Private classProvidedByCustomerField As Boolean

        Private classProvidedByCustomerFieldSpecified As Boolean

        ''' <summary>
        ''' Stored as text for a nonNegativeInteger element, so it should hold only digits, for
        ''' example "4". Nothing here enforces that.
        ''' </summary>
        Private handlingUnitsField As String

        Private packagingField As PhysicalPackagingType

        Private packagingFieldSpecified As Boolean

        Private piecesField As String

        Private nmfcCodeField As String

        Private hazardousMaterialsField As HazardousCommodityOptionType

        Private hazardousMaterialsFieldSpecified As Boolean

        Private purchaseOrderNumberField As String

        Private descriptionField As String

        Private weightField As Weight

        Private dimensionsField As Dimensions

        Private volumeField As Volume

        ''' <summary>
        ''' Sent only with FreightClassSpecified set to True; an unflagged value is dropped silently
        ''' when the object is serialized.
        ''' </summary>
        Public Property FreightClass() As FreightClassType
            Get
                Return Me.freightClassField
            End Get
            Set
                Me.freightClassField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FreightClassSpecified() As Boolean
            Get
                Return Me.freightClassFieldSpecified
            End Get
            Set
                Me.freightClassFieldSpecified = value
            End Set
        End Property

        Public Property ClassProvidedByCustomer() As Boolean
            Get
                Return Me.classProvidedByCustomerField
            End Get
            Set
                Me.classProvidedByCustomerField = value
            End Set
        End Property

        ''' <summary>
        ''' When this object is read from XML, this flag becomes True only if a
        ''' ClassProvidedByCustomer element was present. That lets a reader tell whether the value
        ''' it sees was actually received.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClassProvidedByCustomerSpecified() As Boolean
            Get
                Return Me.classProvidedByCustomerFieldSpecified
            End Get
            Set
                Me.classProvidedByCustomerFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A digit string, for example "4"; an empty or non-numeric string is passed through as it
        ''' is by this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property HandlingUnits() As String
            Get
                Return Me.handlingUnitsField
            End Get
            Set
                Me.handlingUnitsField = value
            End Set
        End Property

        ''' <summary>
        ''' Emitted only when PackagingSpecified is True.
        ''' </summary>
        Public Property Packaging() As PhysicalPackagingType
            Get
                Return Me.packagingField
            End Get
            Set
                Me.packagingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingSpecified() As Boolean
            Get
                Return Me.packagingFieldSpecified
            End Get
            Set
                Me.packagingFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Same convention as HandlingUnits: a digit string for a nonNegativeInteger element, and
        ''' Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Pieces() As String
            Get
                Return Me.piecesField
            End Get
            Set
                Me.piecesField = value
            End Set
        End Property

        ''' <summary>
        ''' Free text with no flag; Nothing means the element is absent.
        ''' </summary>
        Public Property NmfcCode() As String
            Get
                Return Me.nmfcCodeField
            End Get
            Set
                Me.nmfcCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded by HazardousMaterialsSpecified like the other enums in this class.
        ''' </summary>
        Public Property HazardousMaterials() As HazardousCommodityOptionType
            Get
                Return Me.hazardousMaterialsField
            End Get
            Set
                Me.hazardousMaterialsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HazardousMaterialsSpecified() As Boolean
            Get
                Return Me.hazardousMaterialsFieldSpecified
            End Get
            Set
                Me.hazardousMaterialsFieldSpecified = value
            End Set
        End Property

        Public Property PurchaseOrderNumber() As String
            Get
                Return Me.purchaseOrderNumberField
            End Get
            Set
                Me.purchaseOrderNumberField = value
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
        ''' The nested Weight, Dimensions and Volume objects are each written as child elements when
        ''' they are assigned, and they are skipped when Nothing.
        ''' </summary>
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property

        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property

        ''' <summary>
        ''' When it is assigned, the nested Volume still sends only its own flagged members. An
        ''' assigned but empty Volume therefore produces an empty element.
        ''' </summary>
        Public Property Volume() As Volume
            Get
                Return Me.volumeField
            End Get
            Set
                Me.volumeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A number and a unit, each optional on its own. Example: Value = 2.5D with ValueSpecified
    ''' True and UnitsSpecified False sends the number with no unit element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Volume

        ''' <summary>
        ''' Holds the enum's zero value until it is set. It is only written when unitsFieldSpecified
        ''' is True.
        ''' </summary>
        Private unitsField As VolumeUnits

        Private unitsFieldSpecified As Boolean

        ''' <summary>
        ''' Decimal defaults to 0. Without valueFieldSpecified, a 0 that was never set is not sent.
        ''' </summary>
        Private valueField As Decimal

        Private valueFieldSpecified As Boolean

        Public Property Units() As VolumeUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property

        ''' <summary>
        ''' Set this to True whenever Units is assigned, or the unit is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set
                Me.unitsFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Value does not set ValueSpecified. The caller has to set both for the number to
        ''' appear.
        ''' </summary>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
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
    End Class

    ''' <summary>
    ''' A variable handling charge given as a fixed Money amount, a percentage, or both, along with
    ''' the rate element and rate type it is based on. The class sends whatever is populated and
    ''' does not choose between the fixed and percent forms.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class VariableHandlingChargeDetail

        ''' <summary>
        ''' A reference type, so it is omitted when Nothing. It can coexist with a flagged
        ''' PercentValue.
        ''' </summary>
        Private fixedValueField As Money

        ''' <summary>
        ''' A Decimal percentage that defaults to 0. It is only sent when percentValueFieldSpecified
        ''' is True.
        ''' </summary>
        Private percentValueField As Decimal

        Private percentValueFieldSpecified As Boolean

        Private rateElementBasisField As RateElementBasisType

        Private rateElementBasisFieldSpecified As Boolean

        Private rateTypeBasisField As RateTypeBasisType

        Private rateTypeBasisFieldSpecified As Boolean

        Public Property FixedValue() As Money
            Get
                Return Me.fixedValueField
            End Get
            Set
                Me.fixedValueField = value
            End Set
        End Property

        ''' <summary>
        ''' With PercentValueSpecified set to True, a value of 0 is written as 0. That differs from
        ''' leaving the flag False, which omits the element.
        ''' </summary>
        Public Property PercentValue() As Decimal
            Get
                Return Me.percentValueField
            End Get
            Set
                Me.percentValueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentValueSpecified() As Boolean
            Get
                Return Me.percentValueFieldSpecified
            End Get
            Set
                Me.percentValueFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The basis enum is guarded by RateElementBasisSpecified. It keeps its zero value and
        ''' stays out of the XML until the flag is set.
        ''' </summary>
        Public Property RateElementBasis() As RateElementBasisType
            Get
                Return Me.rateElementBasisField
            End Get
            Set
                Me.rateElementBasisField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateElementBasisSpecified() As Boolean
            Get
                Return Me.rateElementBasisFieldSpecified
            End Get
            Set
                Me.rateElementBasisFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of RateElementBasis. It needs RateTypeBasisSpecified set to True to be
        ''' written.
        ''' </summary>
        Public Property RateTypeBasis() As RateTypeBasisType
            Get
                Return Me.rateTypeBasisField
            End Get
            Set
                Me.rateTypeBasisField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeBasisSpecified() As Boolean
            Get
                Return Me.rateTypeBasisFieldSpecified
            End Get
            Set
                Me.rateTypeBasisFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The customs branch of a shipment. Arrays (Brokers, Commodities, RegulatoryControls)
    ''' serialize as repeated sibling elements. The enums and the Boolean rely on ...Specified
    ''' flags, and every other member is a reference that is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomsClearanceDetail

        ''' <summary>
        ''' Backs Brokers. Both Nothing and a zero-length array produce no Brokers elements.
        ''' </summary>
        Private brokersField() As BrokerDetail

        Private clearanceBrokerageField As ClearanceBrokerageType

        Private clearanceBrokerageFieldSpecified As Boolean

        Private customsOptionsField As CustomsOptionDetail

        Private importerOfRecordField As Party

        Private recipientCustomsIdField As RecipientCustomsId

        Private dutiesPaymentField As Payment

        Private documentContentField As InternationalDocumentContentType

        Private documentContentFieldSpecified As Boolean

        Private customsValueField As Money

        Private freightOnValueField As FreightOnValueType

        Private freightOnValueFieldSpecified As Boolean

        Private insuranceChargesField As Money

        Private partiesToTransactionAreRelatedField As Boolean

        Private partiesToTransactionAreRelatedFieldSpecified As Boolean

        Private commercialInvoiceField As CommercialInvoice

        Private commoditiesField() As Commodity

        Private exportDetailField As ExportDetail

        Private regulatoryControlsField() As RegulatoryControlType

        Private declarationStatementDetailField As CustomsDeclarationStatementDetail

        ''' <summary>
        ''' XmlElement with a name on an array property means the serializer writes no wrapper
        ''' element: each item becomes its own Brokers element directly under this object. For
        ''' example, two BrokerDetail items give two consecutive Brokers elements. On reading, the
        ''' repeated elements are collected into a new array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Brokers")>  _
        Public Property Brokers() As BrokerDetail()
            Get
                Return Me.brokersField
            End Get
            Set
                Me.brokersField = value
            End Set
        End Property

        ''' <summary>
        ''' Only sent when ClearanceBrokerageSpecified is True; otherwise the enum's zero value
        ''' stays local.
        ''' </summary>
        Public Property ClearanceBrokerage() As ClearanceBrokerageType
            Get
                Return Me.clearanceBrokerageField
            End Get
            Set
                Me.clearanceBrokerageField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClearanceBrokerageSpecified() As Boolean
            Get
                Return Me.clearanceBrokerageFieldSpecified
            End Get
            Set
                Me.clearanceBrokerageFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A nested CustomsOptionDetail; Nothing leaves the element out.
        ''' </summary>
        Public Property CustomsOptions() As CustomsOptionDetail
            Get
                Return Me.customsOptionsField
            End Get
            Set
                Me.customsOptionsField = value
            End Set
        End Property

        ''' <summary>
        ''' A Party reference; it is omitted when Nothing and written in full when assigned.
        ''' </summary>
        Public Property ImporterOfRecord() As Party
            Get
                Return Me.importerOfRecordField
            End Get
            Set
                Me.importerOfRecordField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds a RecipientCustomsId object. Its Type is flag-guarded, and its Value is a string.
        ''' </summary>
        Public Property RecipientCustomsId() As RecipientCustomsId
            Get
                Return Me.recipientCustomsIdField
            End Get
            Set
                Me.recipientCustomsIdField = value
            End Set
        End Property

        ''' <summary>
        ''' A Payment reference, omitted when Nothing.
        ''' </summary>
        Public Property DutiesPayment() As Payment
            Get
                Return Me.dutiesPaymentField
            End Get
            Set
                Me.dutiesPaymentField = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded by DocumentContentSpecified. Assigning the enum without the flag leaves it
        ''' unsent.
        ''' </summary>
        Public Property DocumentContent() As InternationalDocumentContentType
            Get
                Return Me.documentContentField
            End Get
            Set
                Me.documentContentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentContentSpecified() As Boolean
            Get
                Return Me.documentContentFieldSpecified
            End Get
            Set
                Me.documentContentFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Money for the whole clearance. Each Commodity also has its own CustomsValue, and nothing
        ''' here relates the two amounts.
        ''' </summary>
        Public Property CustomsValue() As Money
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property

        ''' <summary>
        ''' Sent only with FreightOnValueSpecified set to True.
        ''' </summary>
        Public Property FreightOnValue() As FreightOnValueType
            Get
                Return Me.freightOnValueField
            End Get
            Set
                Me.freightOnValueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FreightOnValueSpecified() As Boolean
            Get
                Return Me.freightOnValueFieldSpecified
            End Get
            Set
                Me.freightOnValueFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Money reference; it is omitted when Nothing.
        ''' </summary>
        Public Property InsuranceCharges() As Money
            Get
                Return Me.insuranceChargesField
            End Get
            Set
                Me.insuranceChargesField = value
            End Set
        End Property

        ''' <summary>
        ''' To state explicitly that the parties are not related, set
        ''' PartiesToTransactionAreRelatedSpecified to True and leave this False. With the flag
        ''' False, no element is sent at all.
        ''' </summary>
        Public Property PartiesToTransactionAreRelated() As Boolean
            Get
                Return Me.partiesToTransactionAreRelatedField
            End Get
            Set
                Me.partiesToTransactionAreRelatedField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PartiesToTransactionAreRelatedSpecified() As Boolean
            Get
                Return Me.partiesToTransactionAreRelatedFieldSpecified
            End Get
            Set
                Me.partiesToTransactionAreRelatedFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A nested CommercialInvoice object, written as a child element when it is assigned.
        ''' </summary>
        Public Property CommercialInvoice() As CommercialInvoice
            Get
                Return Me.commercialInvoiceField
            End Get
            Set
                Me.commercialInvoiceField = value
            End Set
        End Property

        ''' <summary>
        ''' Each Commodity becomes its own Commodities element with no wrapper. A Nothing or empty
        ''' array sends no commodities.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Commodities")>  _
        Public Property Commodities() As Commodity()
            Get
                Return Me.commoditiesField
            End Get
            Set
                Me.commoditiesField = value
            End Set
        End Property

        Public Property ExportDetail() As ExportDetail
            Get
                Return Me.exportDetailField
            End Get
            Set
                Me.exportDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' An array of enum values. Each value becomes a separate RegulatoryControls element whose
        ''' text is the enum member's XML name, so no Specified flag is needed: an absent or empty
        ''' array simply writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RegulatoryControls")>  _
        Public Property RegulatoryControls() As RegulatoryControlType()
            Get
                Return Me.regulatoryControlsField
            End Get
            Set
                Me.regulatoryControlsField = value
            End Set
        End Property

        ''' <summary>
        ''' A nested declaration statement object, omitted when Nothing.
        ''' </summary>
        Public Property DeclarationStatementDetail() As CustomsDeclarationStatementDetail
            Get
                Return Me.declarationStatementDetailField
            End Get
            Set
                Me.declarationStatementDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One broker entry for the Brokers array: a flag-guarded BrokerType plus the broker's Party.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class BrokerDetail

        Private typeField As BrokerType

        Private typeFieldSpecified As Boolean

        Private brokerField As Party

        ''' <summary>
        ''' Written only when TypeSpecified is True. Several BrokerDetail items can carry different
        ''' types in the same array.
        ''' </summary>
        Public Property Type() As BrokerType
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
        ''' A Party reference that is omitted when Nothing, even if Type is flagged.
        ''' </summary>
        Public Property Broker() As Party
            Get
                Return Me.brokerField
            End Get
            Set
                Me.brokerField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A customs option type plus free-text Description. Only the Type needs a flag, because
    ''' Description is a string and can be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomsOptionDetail

        Private typeField As CustomsOptionType

        Private typeFieldSpecified As Boolean

        Private descriptionField As String

        Public Property Type() As CustomsOptionType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be True for Type to appear in the XML.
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
    ''' An identifier for the recipient: a flag-guarded type enum and a string Value. Nothing links
    ''' the two, so a Value can be sent with no Type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class RecipientCustomsId

        Private typeField As RecipientCustomsIdType

        Private typeFieldSpecified As Boolean

        Private valueField As String

        Public Property Type() As RecipientCustomsIdType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        ''' <summary>
        ''' Set this along with Type. Otherwise only Value, if it is non-Nothing, is written.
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
    ''' Commercial invoice data. It holds repeated Comments and CustomerReferences elements, several
    ''' optional Money charges, free-text terms and instructions, and two flag-guarded enums: the
    ''' charge type and the purpose.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CommercialInvoice

        ''' <summary>
        ''' Backs Comments. Nothing and an empty array both write no Comments elements.
        ''' </summary>
        Private commentsField() As String

        Private freightChargeField As Money

        Private taxesOrMiscellaneousChargeField As Money

        Private taxesOrMiscellaneousChargeTypeField As TaxesOrMiscellaneousChargeType

        Private taxesOrMiscellaneousChargeTypeFieldSpecified As Boolean

        Private packingCostsField As Money

        Private handlingCostsField As Money

        Private specialInstructionsField As String

        Private declarationStatementField As String

        Private paymentTermsField As String

        Private purposeField As PurposeOfShipmentType

        Private purposeFieldSpecified As Boolean

        Private customerReferencesField() As CustomerReference

        Private originatorNameField As String

        Private termsOfSaleField As String

        ''' <summary>
        ''' Each string becomes its own Comments element. For example, {"a", "b"} writes two
        ''' Comments elements in that order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Comments")>  _
        Public Property Comments() As String()
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property

        ''' <summary>
        ''' FreightCharge, TaxesOrMiscellaneousCharge, PackingCosts and HandlingCosts are
        ''' independent Money references. Each is sent only when it is assigned, and this class sums
        ''' none of them.
        ''' </summary>
        Public Property FreightCharge() As Money
            Get
                Return Me.freightChargeField
            End Get
            Set
                Me.freightChargeField = value
            End Set
        End Property

        Public Property TaxesOrMiscellaneousCharge() As Money
            Get
                Return Me.taxesOrMiscellaneousChargeField
            End Get
            Set
                Me.taxesOrMiscellaneousChargeField = value
            End Set
        End Property

        ''' <summary>
        ''' Describes TaxesOrMiscellaneousCharge but is independent of it. It is sent only with
        ''' TaxesOrMiscellaneousChargeTypeSpecified set to True, whether or not the Money is
        ''' present.
        ''' </summary>
        Public Property TaxesOrMiscellaneousChargeType() As TaxesOrMiscellaneousChargeType
            Get
                Return Me.taxesOrMiscellaneousChargeTypeField
            End Get
            Set
                Me.taxesOrMiscellaneousChargeTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxesOrMiscellaneousChargeTypeSpecified() As Boolean
            Get
                Return Me.taxesOrMiscellaneousChargeTypeFieldSpecified
            End Get
            Set
                Me.taxesOrMiscellaneousChargeTypeFieldSpecified = value
            End Set
        End Property

        Public Property PackingCosts() As Money
            Get
                Return Me.packingCostsField
            End Get
            Set
                Me.packingCostsField = value
            End Set
        End Property

        Public Property HandlingCosts() As Money
            Get
                Return Me.handlingCostsField
            End Get
            Set
                Me.handlingCostsField = value
            End Set
        End Property

        ''' <summary>
        ''' SpecialInstructions, DeclarationStatement, PaymentTerms, OriginatorName and TermsOfSale
        ''' are plain strings, written as they are and left out when Nothing.
        ''' </summary>
        Public Property SpecialInstructions() As String
            Get
                Return Me.specialInstructionsField
            End Get
            Set
                Me.specialInstructionsField = value
            End Set
        End Property

        Public Property DeclarationStatement() As String
            Get
                Return Me.declarationStatementField
            End Get
            Set
                Me.declarationStatementField = value
            End Set
        End Property

        Public Property PaymentTerms() As String
            Get
                Return Me.paymentTermsField
            End Get
            Set
                Me.paymentTermsField = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded by PurposeSpecified. Without the flag, the enum's zero value is never
        ''' transmitted.
        ''' </summary>
        Public Property Purpose() As PurposeOfShipmentType
            Get
                Return Me.purposeField
            End Get
            Set
                Me.purposeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PurposeSpecified() As Boolean
            Get
                Return Me.purposeFieldSpecified
            End Get
            Set
                Me.purposeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Each CustomerReference becomes a separate CustomerReferences element, with no wrapper.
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

        Public Property OriginatorName() As String
            Get
                Return Me.originatorNameField
            End Get
            Set
                Me.originatorNameField = value
            End Set
        End Property

        Public Property TermsOfSale() As String
            Get
                Return Me.termsOfSaleField
            End Get
            Set
                Me.termsOfSaleField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A reference type and value pair. CustomerReferenceType has no Specified flag, so it is
    ''' always written; an item created without setting it sends the enum's zero value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomerReference

        Private customerReferenceTypeField As CustomerReferenceType

        Private valueField As String

        ''' <summary>
        ''' Always serialized, even when unassigned, because enums cannot be null and no flag exists
        ''' here.
        ''' </summary>
        Public Property CustomerReferenceType() As CustomerReferenceType
            Get
                Return Me.customerReferenceTypeField
            End Get
            Set
                Me.customerReferenceTypeField = value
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

    ''' <summary>
    ''' One customs commodity line. Piece counts are digit strings, Quantity and the license expiry
    ''' date are flag-guarded value types, AdditionalMeasures and ExciseConditions repeat as sibling
    ''' elements, and NAFTA data nests in NaftaDetail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Commodity

        Private nameField As String

        Private numberOfPiecesField As String

        Private descriptionField As String

        Private countryOfManufactureField As String

        Private harmonizedCodeField As String

        Private weightField As Weight

        ''' <summary>
        ''' Defaults to 0. It is only sent when quantityFieldSpecified is True, so an unset quantity
        ''' does not go out as 0.
        ''' </summary>
        Private quantityField As Decimal

        Private quantityFieldSpecified As Boolean

        Private quantityUnitsField As String

        Private additionalMeasuresField() As Measure

        Private unitPriceField As Money

        Private customsValueField As Money

        Private exciseConditionsField() As EdtExciseCondition

        Private exportLicenseNumberField As String

        ''' <summary>
        ''' Date defaults to its minimum value when it is never assigned. The matching flag keeps
        ''' that default out of the XML.
        ''' </summary>
        Private exportLicenseExpirationDateField As Date

        Private exportLicenseExpirationDateFieldSpecified As Boolean

        Private cIMarksAndNumbersField As String

        Private partNumberField As String

        Private naftaDetailField As NaftaCommodityDetail

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' A digit string for a nonNegativeInteger element, such as "10"; the property does not
        ''' check it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property NumberOfPieces() As String
            Get
                Return Me.numberOfPiecesField
            End Get
            Set
                Me.numberOfPiecesField = value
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

        Public Property CountryOfManufacture() As String
            Get
                Return Me.countryOfManufactureField
            End Get
            Set
                Me.countryOfManufactureField = value
            End Set
        End Property

        ''' <summary>
        ''' Free text passed through as it is; Nothing omits it.
        ''' </summary>
        Public Property HarmonizedCode() As String
            Get
                Return Me.harmonizedCodeField
            End Get
            Set
                Me.harmonizedCodeField = value
            End Set
        End Property

        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Quantity alone does not send it. QuantitySpecified must also be True.
        ''' </summary>
        Public Property Quantity() As Decimal
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A string unit that travels separately from Quantity. Either one can be sent without the
        ''' other.
        ''' </summary>
        Public Property QuantityUnits() As String
            Get
                Return Me.quantityUnitsField
            End Get
            Set
                Me.quantityUnitsField = value
            End Set
        End Property

        ''' <summary>
        ''' Each Measure becomes its own AdditionalMeasures element, and Nothing or empty sends
        ''' none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalMeasures")>  _
        Public Property AdditionalMeasures() As Measure()
            Get
                Return Me.additionalMeasuresField
            End Get
            Set
                Me.additionalMeasuresField = value
            End Set
        End Property

        Public Property UnitPrice() As Money
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
            End Set
        End Property

        ''' <summary>
        ''' Per-commodity Money. Separate from UnitPrice; this class does not multiply UnitPrice by
        ''' Quantity.
        ''' </summary>
        Public Property CustomsValue() As Money
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property

        ''' <summary>
        ''' Each EdtExciseCondition is written as a separate ExciseConditions element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ExciseConditions")>  _
        Public Property ExciseConditions() As EdtExciseCondition()
            Get
                Return Me.exciseConditionsField
            End Get
            Set
                Me.exciseConditionsField = value
            End Set
        End Property

        Public Property ExportLicenseNumber() As String
            Get
                Return Me.exportLicenseNumberField
            End Get
            Set
                Me.exportLicenseNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType date makes the serializer write only the calendar part of the Date, in the form
        ''' yyyy-MM-dd, and drop any time of day. For example, a value at 15:30 on some day is sent
        ''' as just that day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ExportLicenseExpirationDate() As Date
            Get
                Return Me.exportLicenseExpirationDateField
            End Get
            Set
                Me.exportLicenseExpirationDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be True for the expiry date to appear. Otherwise even an assigned date is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExportLicenseExpirationDateSpecified() As Boolean
            Get
                Return Me.exportLicenseExpirationDateFieldSpecified
            End Get
            Set
                Me.exportLicenseExpirationDateFieldSpecified = value
            End Set
        End Property

        Public Property CIMarksAndNumbers() As String
            Get
                Return Me.cIMarksAndNumbersField
            End Get
            Set
                Me.cIMarksAndNumbersField = value
            End Set
        End Property

        Public Property PartNumber() As String
            Get
                Return Me.partNumberField
            End Get
            Set
                Me.partNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' A nested NAFTA detail object, omitted when Nothing.
        ''' </summary>
        Public Property NaftaDetail() As NaftaCommodityDetail
            Get
                Return Me.naftaDetailField
            End Get
            Set
                Me.naftaDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A quantity with a unit string, used as the item type of Commodity.AdditionalMeasures. Only
    ''' Quantity needs a flag, because Units is a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Measure

        Private quantityField As Decimal

        Private quantityFieldSpecified As Boolean

        Private unitsField As String

        Public Property Quantity() As Decimal
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property

        ''' <summary>
        ''' True is required for Quantity to be written. Reading a Quantity element sets this flag
        ''' to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property

        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A category and value pair, both strings. With no value types there are no Specified flags,
    ''' and each member is omitted independently when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class EdtExciseCondition

        Private categoryField As String

        Private valueField As String

        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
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

    ''' <summary>
    ''' NAFTA data for one commodity. Three enum codes each have their own ...Specified flag, while
    ''' ProducerId and NetCostDateRange are references that are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class NaftaCommodityDetail

        ''' <summary>
        ''' Holds the enum's zero value until it is set. It is emitted only when
        ''' preferenceCriterionFieldSpecified is True.
        ''' </summary>
        Private preferenceCriterionField As NaftaPreferenceCriterionCode

        Private preferenceCriterionFieldSpecified As Boolean

        Private producerDeterminationField As NaftaProducerDeterminationCode

        Private producerDeterminationFieldSpecified As Boolean

        Private producerIdField As String

        Private netCostMethodField As NaftaNetCostMethodCode

        Private netCostMethodFieldSpecified As Boolean

        Private netCostDateRangeField As DateRange

        Public Property PreferenceCriterion() As NaftaPreferenceCriterionCode
            Get
                Return Me.preferenceCriterionField
            End Get
            Set
                Me.preferenceCriterionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PreferenceCriterionSpecified() As Boolean
            Get
                Return Me.preferenceCriterionFieldSpecified
            End Get
            Set
                Me.preferenceCriterionFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of PreferenceCriterion. It needs ProducerDeterminationSpecified set to True
        ''' to be sent.
        ''' </summary>
        Public Property ProducerDetermination() As NaftaProducerDeterminationCode
            Get
                Return Me.producerDeterminationField
            End Get
            Set
                Me.producerDeterminationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ProducerDeterminationSpecified() As Boolean
            Get
                Return Me.producerDeterminationFieldSpecified
            End Get
            Set
                Me.producerDeterminationFieldSpecified = value
            End Set
        End Property

        Public Property ProducerId() As String
            Get
                Return Me.producerIdField
            End Get
            Set
                Me.producerIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Sent only with NetCostMethodSpecified set to True. NetCostDateRange can be sent without
        ''' it, because nothing ties the two together.
        ''' </summary>
        Public Property NetCostMethod() As NaftaNetCostMethodCode
            Get
                Return Me.netCostMethodField
            End Get
            Set
                Me.netCostMethodField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NetCostMethodSpecified() As Boolean
            Get
                Return Me.netCostMethodFieldSpecified
            End Get
            Set
                Me.netCostMethodFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A DateRange reference, written when it is assigned and skipped when Nothing.
        ''' </summary>
        Public Property NetCostDateRange() As DateRange
            Get
                Return Me.netCostDateRangeField
            End Get
            Set
                Me.netCostDateRangeField = value
            End Set
        End Property
    End Class

End Namespace
