' Holds the request-side data for a shipment as plain classes that XmlSerializer turns into XML
' elements in the ship v17 namespace and reads back. RequestedShipment is the root of this part of
' the graph. It points to parties, addresses, payment, weights, money and special-service details,
' and several of these reuse the same small types: Party, Contact, Address, ContactAndAddress,
' TrackingId and Money. No property validates or transforms anything: each getter returns its
' backing field and each setter stores the given value or reference as is, so whatever a caller
' builds is exactly what gets written. The pairs named X and XSpecified carry the main output
' rule: a value-typed element paired with a flag is emitted only when that flag is True.
Option Strict On
Option Explicit On


Namespace GenerateAWBNo


    ''' <summary>
    ''' Top-level shipment description. Reference-typed members left as Nothing produce no element.
    ''' The value-typed members without a Specified partner (ShipTimestamp, DropoffType,
    ''' ServiceType, PackagingType) are written on every serialization, so a caller that never sets
    ''' them still sends their defaults. XmlSerializer writes child elements in the order the
    ''' properties are declared, so reordering properties here changes the element order in the XML
    ''' even when no value changes.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RequestedShipment

        ''' <summary>
        ''' Date is a value type, so an unset timestamp holds Date.MinValue rather than being
        ''' missing, and with no Specified flag that minimum date is what gets sent.
        ''' </summary>
        Private shipTimestampField As Date

        ''' <summary>
        ''' Enum fields start at the enum's zero value, which is its first member unless values are
        ''' assigned, and with no Specified flag that value is written even if never set.
        ''' </summary>
        Private dropoffTypeField As DropoffType

        Private serviceTypeField As ServiceType

        Private packagingTypeField As PackagingType

        ''' <summary>
        ''' Reference to a small wrapper object; left as Nothing, no ManifestDetail element appears
        ''' at all.
        ''' </summary>
        Private manifestDetailField As ShipmentManifestDetail

        ''' <summary>
        ''' A Weight object, not a number. Nothing omits the TotalWeight element entirely, while a
        ''' Weight with only Units set still writes Value 0.
        ''' </summary>
        Private totalWeightField As Weight

        ''' <summary>
        ''' Uses the shared Money type, so the amount is always written once an object is assigned,
        ''' and the currency only when it is not Nothing.
        ''' </summary>
        Private totalInsuredValueField As Money

        ''' <summary>
        ''' A string element follows reference rules: Nothing omits the element.
        ''' </summary>
        Private preferredCurrencyField As String

        Private shipperField As Party

        Private recipientField As Party

        Private recipientLocationNumberField As String

        ''' <summary>
        ''' Kept apart from Shipper and typed as ContactAndAddress, so it carries no account number
        ''' or Tins, only contact and address data.
        ''' </summary>
        Private originField As ContactAndAddress

        Private soldToField As Party

        Private shippingChargesPaymentField As Payment

        ''' <summary>
        ''' Container for every per-service detail object. Left as Nothing, no special-services
        ''' element is written.
        ''' </summary>
        Private specialServicesRequestedField As ShipmentSpecialServicesRequested

        Private expressFreightDetailField As ExpressFreightDetail

        Private freightShipmentDetailField As FreightShipmentDetail

        Private deliveryInstructionsField As String

        Private variableHandlingChargeDetailField As VariableHandlingChargeDetail

        Private customsClearanceDetailField As CustomsClearanceDetail

        Private pickupDetailField As PickupDetail

        Private smartPostDetailField As SmartPostShipmentDetail

        ''' <summary>
        ''' The stored answer. It reaches the XML only when blockInsightVisibilityFieldSpecified is
        ''' True.
        ''' </summary>
        Private blockInsightVisibilityField As Boolean

        ''' <summary>
        ''' Presence flag for blockInsightVisibilityField. It starts False, so the element stays out
        ''' unless a caller, or the deserializer on reading, sets it.
        ''' </summary>
        Private blockInsightVisibilityFieldSpecified As Boolean

        Private labelSpecificationField As LabelSpecification

        Private shippingDocumentSpecificationField As ShippingDocumentSpecification

        ''' <summary>
        ''' Backing array for the repeated RateRequestTypes elements. Nothing and a zero-length
        ''' array both produce no elements.
        ''' </summary>
        Private rateRequestTypesField() As RateRequestType

        Private edtRequestTypeField As EdtRequestType

        ''' <summary>
        ''' Presence flag for edtRequestTypeField. Without it set to True the EdtRequestType element
        ''' is never emitted.
        ''' </summary>
        Private edtRequestTypeFieldSpecified As Boolean

        Private masterTrackingIdField As TrackingId

        ''' <summary>
        ''' Kept as text rather than a number. The XmlElement attribute on PackageCount tags it with
        ''' the nonNegativeInteger schema type.
        ''' </summary>
        Private packageCountField As String

        ''' <summary>
        ''' Backing array for the wrapped dangerous-goods list described on ConfigurationData.
        ''' </summary>
        Private configurationDataField() As DangerousGoodsDetail

        ''' <summary>
        ''' Per-package entries. Each array element becomes one RequestedPackageLineItems element
        ''' directly under this shipment.
        ''' </summary>
        Private requestedPackageLineItemsField() As RequestedPackageLineItem

        ''' <summary>
        ''' XmlSerializer writes this as an xsd dateTime, and the zone part it emits follows the
        ''' Date's Kind. Utc gets a Z suffix, Local gets the machine's offset, and Unspecified gets
        ''' none, so the same clock time can reach the receiver with different meanings.
        ''' </summary>
        Public Property ShipTimestamp() As Date
            Get
                Return Me.shipTimestampField
            End Get
            Set(value As Date)
                Me.shipTimestampField = value
            End Set
        End Property

        Public Property DropoffType() As DropoffType
            Get
                Return Me.dropoffTypeField
            End Get
            Set(value As DropoffType)
                Me.dropoffTypeField = value
            End Set
        End Property

        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set(value As ServiceType)
                Me.serviceTypeField = value
            End Set
        End Property

        Public Property PackagingType() As PackagingType
            Get
                Return Me.packagingTypeField
            End Get
            Set(value As PackagingType)
                Me.packagingTypeField = value
            End Set
        End Property

        Public Property ManifestDetail() As ShipmentManifestDetail
            Get
                Return Me.manifestDetailField
            End Get
            Set(value As ShipmentManifestDetail)
                Me.manifestDetailField = value
            End Set
        End Property

        Public Property TotalWeight() As Weight
            Get
                Return Me.totalWeightField
            End Get
            Set(value As Weight)
                Me.totalWeightField = value
            End Set
        End Property

        Public Property TotalInsuredValue() As Money
            Get
                Return Me.totalInsuredValueField
            End Get
            Set(value As Money)
                Me.totalInsuredValueField = value
            End Set
        End Property

        ''' <summary>
        ''' The value is copied into the element text as given. Nothing here checks it against a
        ''' currency list or a length.
        ''' </summary>
        Public Property PreferredCurrency() As String
            Get
                Return Me.preferredCurrencyField
            End Get
            Set(value As String)
                Me.preferredCurrencyField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter keeps the reference it is given, so one Party instance can also be placed in
        ''' SoldTo or in Payment.Payor.ResponsibleParty. Later edits to that instance then appear in
        ''' every place it is used.
        ''' </summary>
        Public Property Shipper() As Party
            Get
                Return Me.shipperField
            End Get
            Set(value As Party)
                Me.shipperField = value
            End Set
        End Property

        ''' <summary>
        ''' Same reference behaviour as Shipper. A Nothing recipient simply omits the Recipient
        ''' element.
        ''' </summary>
        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set(value As Party)
                Me.recipientField = value
            End Set
        End Property

        ''' <summary>
        ''' Plain optional text with no format check. It is omitted when Nothing.
        ''' </summary>
        Public Property RecipientLocationNumber() As String
            Get
                Return Me.recipientLocationNumberField
            End Get
            Set(value As String)
                Me.recipientLocationNumberField = value
            End Set
        End Property

        Public Property Origin() As ContactAndAddress
            Get
                Return Me.originField
            End Get
            Set(value As ContactAndAddress)
                Me.originField = value
            End Set
        End Property

        Public Property SoldTo() As Party
            Get
                Return Me.soldToField
            End Get
            Set(value As Party)
                Me.soldToField = value
            End Set
        End Property

        ''' <summary>
        ''' Entry point to who pays. Payment holds a PaymentType and a Payor whose ResponsibleParty
        ''' is another Party.
        ''' </summary>
        Public Property ShippingChargesPayment() As Payment
            Get
                Return Me.shippingChargesPaymentField
            End Get
            Set(value As Payment)
                Me.shippingChargesPaymentField = value
            End Set
        End Property

        ''' <summary>
        ''' Every special-service detail in the request hangs off this one object, so clearing it
        ''' drops all of them from the XML at once.
        ''' </summary>
        Public Property SpecialServicesRequested() As ShipmentSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set(value As ShipmentSpecialServicesRequested)
                Me.specialServicesRequestedField = value
            End Set
        End Property

        Public Property ExpressFreightDetail() As ExpressFreightDetail
            Get
                Return Me.expressFreightDetailField
            End Get
            Set(value As ExpressFreightDetail)
                Me.expressFreightDetailField = value
            End Set
        End Property

        Public Property FreightShipmentDetail() As FreightShipmentDetail
            Get
                Return Me.freightShipmentDetailField
            End Get
            Set(value As FreightShipmentDetail)
                Me.freightShipmentDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' Free text passed through unchanged and omitted when Nothing.
        ''' </summary>
        Public Property DeliveryInstructions() As String
            Get
                Return Me.deliveryInstructionsField
            End Get
            Set(value As String)
                Me.deliveryInstructionsField = value
            End Set
        End Property

        Public Property VariableHandlingChargeDetail() As VariableHandlingChargeDetail
            Get
                Return Me.variableHandlingChargeDetailField
            End Get
            Set(value As VariableHandlingChargeDetail)
                Me.variableHandlingChargeDetailField = value
            End Set
        End Property

        Public Property CustomsClearanceDetail() As CustomsClearanceDetail
            Get
                Return Me.customsClearanceDetailField
            End Get
            Set(value As CustomsClearanceDetail)
                Me.customsClearanceDetailField = value
            End Set
        End Property

        Public Property PickupDetail() As PickupDetail
            Get
                Return Me.pickupDetailField
            End Get
            Set(value As PickupDetail)
                Me.pickupDetailField = value
            End Set
        End Property

        Public Property SmartPostDetail() As SmartPostShipmentDetail
            Get
                Return Me.smartPostDetailField
            End Get
            Set(value As SmartPostShipmentDetail)
                Me.smartPostDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting this alone changes nothing in the XML. BlockInsightVisibilitySpecified must also
        ''' be True. For example, value True with flag True writes the element with true, while
        ''' value True with flag False writes nothing.
        ''' </summary>
        Public Property BlockInsightVisibility() As Boolean
            Get
                Return Me.blockInsightVisibilityField
            End Get
            Set(value As Boolean)
                Me.blockInsightVisibilityField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag itself out of the XML. XmlSerializer finds it by the
        ''' XSpecified naming pattern, reads it when writing to decide whether
        ''' BlockInsightVisibility is emitted, and sets it to True on reading when that element is
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property BlockInsightVisibilitySpecified() As Boolean
            Get
                Return Me.blockInsightVisibilityFieldSpecified
            End Get
            Set(value As Boolean)
                Me.blockInsightVisibilityFieldSpecified = value
            End Set
        End Property

        Public Property LabelSpecification() As LabelSpecification
            Get
                Return Me.labelSpecificationField
            End Get
            Set(value As LabelSpecification)
                Me.labelSpecificationField = value
            End Set
        End Property

        Public Property ShippingDocumentSpecification() As ShippingDocumentSpecification
            Get
                Return Me.shippingDocumentSpecificationField
            End Get
            Set(value As ShippingDocumentSpecification)
                Me.shippingDocumentSpecificationField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array makes each item a sibling RateRequestTypes element with no
        ''' wrapping parent, so two entries give two consecutive RateRequestTypes elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RateRequestTypes")>
        Public Property RateRequestTypes() As RateRequestType()
            Get
                Return Me.rateRequestTypesField
            End Get
            Set(value As RateRequestType())
                Me.rateRequestTypesField = value
            End Set
        End Property

        ''' <summary>
        ''' The enum value is used only when EdtRequestTypeSpecified is True, so its default zero
        ''' value is never sent by accident.
        ''' </summary>
        Public Property EdtRequestType() As EdtRequestType
            Get
                Return Me.edtRequestTypeField
            End Get
            Set(value As EdtRequestType)
                Me.edtRequestTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Specified partner of EdtRequestType. It is hidden from the XML and driven by the
        ''' serializer's naming convention, like the other Specified properties in this file.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property EdtRequestTypeSpecified() As Boolean
            Get
                Return Me.edtRequestTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.edtRequestTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Reuses TrackingId, whose own TrackingIdType is optional through its flag. Nothing omits
        ''' the whole element.
        ''' </summary>
        Public Property MasterTrackingId() As TrackingId
            Get
                Return Me.masterTrackingIdField
            End Get
            Set(value As TrackingId)
                Me.masterTrackingIdField = value
            End Set
        End Property

        ''' <summary>
        ''' The type is String, so nothing in this class checks the content. A value such as "2" is
        ''' written as the element text unchanged, and the DataType only labels which schema type
        ''' the text is meant to match.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property PackageCount() As String
            Get
                Return Me.packageCountField
            End Get
            Set(value As String)
                Me.packageCountField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem turns this array into one ConfigurationData wrapper holding a
        ''' DangerousGoodsPackageConfigurations child per entry. IsNullable False makes a Nothing
        ''' entry get skipped instead of written as a nil element. A zero-length array still writes
        ''' an empty wrapper, unlike the unwrapped arrays in this file, where an empty array writes
        ''' nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("DangerousGoodsPackageConfigurations", IsNullable:=False)>
        Public Property ConfigurationData() As DangerousGoodsDetail()
            Get
                Return Me.configurationDataField
            End Get
            Set(value As DangerousGoodsDetail())
                Me.configurationDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Unwrapped like RateRequestTypes: each package item is its own RequestedPackageLineItems
        ''' element placed directly in the shipment, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RequestedPackageLineItems")>
        Public Property RequestedPackageLineItems() As RequestedPackageLineItem()
            Get
                Return Me.requestedPackageLineItemsField
            End Get
            Set(value As RequestedPackageLineItem())
                Me.requestedPackageLineItemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps one optional enum. If an instance is assigned but ManifestReferenceTypeSpecified is
    ''' left False, the serialized ManifestDetail element is empty.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class ShipmentManifestDetail

        Private manifestReferenceTypeField As CustomerReferenceType

        Private manifestReferenceTypeFieldSpecified As Boolean

        Public Property ManifestReferenceType() As CustomerReferenceType
            Get
                Return Me.manifestReferenceTypeField
            End Get
            Set(value As CustomerReferenceType)
                Me.manifestReferenceTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Gate for ManifestReferenceType. XmlIgnore hides it from the XML, while the serializer
        ''' reads it to decide whether to emit the enum.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ManifestReferenceTypeSpecified() As Boolean
            Get
                Return Me.manifestReferenceTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.manifestReferenceTypeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a unit with a Decimal amount. Neither has a Specified flag, so every serialized Weight
    ''' carries both. For example, a new Weight with Value 12.5 and Units unset sends 12.5 with the
    ''' enum's zero member as the unit.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class Weight

        Private unitsField As WeightUnits

        Private valueField As Decimal

        Public Property Units() As WeightUnits
            Get
                Return Me.unitsField
            End Get
            Set(value As WeightUnits)
                Me.unitsField = value
            End Set
        End Property

        ''' <summary>
        ''' The Decimal is written through XmlConvert with invariant formatting, so the decimal
        ''' separator is a point whatever the machine's culture.
        ''' </summary>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Currency is a string and is dropped when Nothing, while Amount is a Decimal written on every
    ''' serialization. A Money with only Amount 100 set therefore sends 100 with no currency
    ''' element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class Money

        Private currencyField As String

        Private amountField As Decimal

        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set(value As String)
                Me.currencyField = value
            End Set
        End Property

        ''' <summary>
        ''' Like Weight.Value, written with invariant formatting, and 0 is sent when never assigned.
        ''' </summary>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set(value As Decimal)
                Me.amountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Identity block reused for shipper, recipient, sold-to, COD recipient, payor and
    ''' invoice-acceptance recipient. Every member is a reference, so each is omitted when Nothing,
    ''' and a bare new Party serializes as an empty element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class Party

        Private accountNumberField As String

        Private tinsField() As TaxpayerIdentification

        Private contactField As Contact

        Private addressField As Address

        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set(value As String)
                Me.accountNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Unwrapped: each taxpayer identification becomes its own Tins element, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Tins")>
        Public Property Tins() As TaxpayerIdentification()
            Get
                Return Me.tinsField
            End Get
            Set(value As TaxpayerIdentification())
                Me.tinsField = value
            End Set
        End Property

        Public Property Contact() As Contact
            Get
                Return Me.contactField
            End Get
            Set(value As Contact)
                Me.contactField = value
            End Set
        End Property

        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set(value As Address)
                Me.addressField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' TinType has no Specified partner and is written even when unset. The two dates are optional
    ''' through their flags, and Number and Usage are free text with no checks.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class TaxpayerIdentification

        Private tinTypeField As TinType

        Private numberField As String

        Private usageField As String

        ''' <summary>
        ''' Effective date value. It appears in the output only when effectiveDateFieldSpecified is
        ''' True.
        ''' </summary>
        Private effectiveDateField As Date

        Private effectiveDateFieldSpecified As Boolean

        Private expirationDateField As Date

        Private expirationDateFieldSpecified As Boolean

        Public Property TinType() As TinType
            Get
                Return Me.tinTypeField
            End Get
            Set(value As TinType)
                Me.tinTypeField = value
            End Set
        End Property

        Public Property Number() As String
            Get
                Return Me.numberField
            End Get
            Set(value As String)
                Me.numberField = value
            End Set
        End Property

        Public Property Usage() As String
            Get
                Return Me.usageField
            End Get
            Set(value As String)
                Me.usageField = value
            End Set
        End Property

        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set(value As Date)
                Me.effectiveDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting EffectiveDate without also setting this to True leaves the date out of the XML.
        ''' For example, a set date with this flag False sends no EffectiveDate element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property EffectiveDateSpecified() As Boolean
            Get
                Return Me.effectiveDateFieldSpecified
            End Get
            Set(value As Boolean)
                Me.effectiveDateFieldSpecified = value
            End Set
        End Property

        Public Property ExpirationDate() As Date
            Get
                Return Me.expirationDateField
            End Get
            Set(value As Date)
                Me.expirationDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Same gate for ExpirationDate. The two date flags are independent, so either date can be
        ''' sent alone.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ExpirationDateSpecified() As Boolean
            Get
                Return Me.expirationDateFieldSpecified
            End Get
            Set(value As Boolean)
                Me.expirationDateFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Ten independent optional strings. Each is emitted only when not Nothing, in declaration
    ''' order, and none is checked for format.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class Contact

        Private contactIdField As String

        Private personNameField As String

        Private titleField As String

        Private companyNameField As String

        Private phoneNumberField As String

        Private phoneExtensionField As String

        Private tollFreePhoneNumberField As String

        Private pagerNumberField As String

        Private faxNumberField As String

        Private eMailAddressField As String

        Public Property ContactId() As String
            Get
                Return Me.contactIdField
            End Get
            Set(value As String)
                Me.contactIdField = value
            End Set
        End Property

        Public Property PersonName() As String
            Get
                Return Me.personNameField
            End Get
            Set(value As String)
                Me.personNameField = value
            End Set
        End Property

        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set(value As String)
                Me.titleField = value
            End Set
        End Property

        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set(value As String)
                Me.companyNameField = value
            End Set
        End Property

        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set(value As String)
                Me.phoneNumberField = value
            End Set
        End Property

        Public Property PhoneExtension() As String
            Get
                Return Me.phoneExtensionField
            End Get
            Set(value As String)
                Me.phoneExtensionField = value
            End Set
        End Property

        Public Property TollFreePhoneNumber() As String
            Get
                Return Me.tollFreePhoneNumberField
            End Get
            Set(value As String)
                Me.tollFreePhoneNumberField = value
            End Set
        End Property

        Public Property PagerNumber() As String
            Get
                Return Me.pagerNumberField
            End Get
            Set(value As String)
                Me.pagerNumberField = value
            End Set
        End Property

        Public Property FaxNumber() As String
            Get
                Return Me.faxNumberField
            End Get
            Set(value As String)
                Me.faxNumberField = value
            End Set
        End Property

        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set(value As String)
                Me.eMailAddressField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Street lines repeat as sibling elements, and the code fields are plain strings with no
    ''' format checks. Residential is the only value-typed member, so it is the only one that needs
    ''' a Specified flag to be left out.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class Address

        Private streetLinesField() As String

        Private cityField As String

        Private stateOrProvinceCodeField As String

        Private postalCodeField As String

        Private urbanizationCodeField As String

        Private countryCodeField As String

        Private countryNameField As String

        Private residentialField As Boolean

        Private residentialFieldSpecified As Boolean

        ''' <summary>
        ''' Unwrapped: two lines give two StreetLines elements, in that order, directly inside the
        ''' address.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("StreetLines")>
        Public Property StreetLines() As String()
            Get
                Return Me.streetLinesField
            End Get
            Set(value As String())
                Me.streetLinesField = value
            End Set
        End Property

        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(value As String)
                Me.cityField = value
            End Set
        End Property

        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set(value As String)
                Me.stateOrProvinceCodeField = value
            End Set
        End Property

        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set(value As String)
                Me.postalCodeField = value
            End Set
        End Property

        Public Property UrbanizationCode() As String
            Get
                Return Me.urbanizationCodeField
            End Get
            Set(value As String)
                Me.urbanizationCodeField = value
            End Set
        End Property

        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set(value As String)
                Me.countryCodeField = value
            End Set
        End Property

        Public Property CountryName() As String
            Get
                Return Me.countryNameField
            End Get
            Set(value As String)
                Me.countryNameField = value
            End Set
        End Property

        ''' <summary>
        ''' False is a meaningful answer here, so the value is sent only when ResidentialSpecified
        ''' is True. Otherwise the element is absent rather than false.
        ''' </summary>
        Public Property Residential() As Boolean
            Get
                Return Me.residentialField
            End Get
            Set(value As Boolean)
                Me.residentialField = value
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for Residential. After reading XML, it is True only if a Residential
        ''' element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ResidentialSpecified() As Boolean
            Get
                Return Me.residentialFieldSpecified
            End Get
            Set(value As Boolean)
                Me.residentialFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Contact plus Address, without the account and tax data of Party. Used for the origin, the
    ''' COD financial institution and the hold-at-location site.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class ContactAndAddress

        Private contactField As Contact

        Private addressField As Address

        Public Property Contact() As Contact
            Get
                Return Me.contactField
            End Get
            Set(value As Contact)
                Me.contactField = value
            End Set
        End Property

        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set(value As Address)
                Me.addressField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' PaymentType is written whenever a Payment is serialized and defaults to the enum's zero
    ''' member. Payor is omitted when Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class Payment

        Private paymentTypeField As PaymentType

        Private payorField As Payor

        Public Property PaymentType() As PaymentType
            Get
                Return Me.paymentTypeField
            End Get
            Set(value As PaymentType)
                Me.paymentTypeField = value
            End Set
        End Property

        Public Property Payor() As Payor
            Get
                Return Me.payorField
            End Get
            Set(value As Payor)
                Me.payorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One more level of nesting around the paying Party. The chain from the shipment is
    ''' ShippingChargesPayment, then Payor, then ResponsibleParty.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class Payor

        Private responsiblePartyField As Party

        Public Property ResponsibleParty() As Party
            Get
                Return Me.responsiblePartyField
            End Get
            Set(value As Party)
                Me.responsiblePartyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Lists requested service codes in SpecialServiceTypes and holds one optional detail object
    ''' per service. Nothing in this class ties a detail object to its code, so whatever combination
    ''' a caller sets is written as is.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class ShipmentSpecialServicesRequested

        Private specialServiceTypesField() As ShipmentSpecialServiceType

        Private codDetailField As CodDetail

        Private deliveryOnInvoiceAcceptanceDetailField As DeliveryOnInvoiceAcceptanceDetail

        Private holdAtLocationDetailField As HoldAtLocationDetail

        Private eMailNotificationDetailField As EMailNotificationDetail

        Private returnShipmentDetailField As ReturnShipmentDetail

        Private pendingShipmentDetailField As PendingShipmentDetail

        Private internationalControlledExportDetailField As InternationalControlledExportDetail

        Private internationalTrafficInArmsRegulationsDetailField As InternationalTrafficInArmsRegulationsDetail

        Private shipmentDryIceDetailField As ShipmentDryIceDetail

        Private homeDeliveryPremiumDetailField As HomeDeliveryPremiumDetail

        Private freightGuaranteeDetailField As FreightGuaranteeDetail

        Private etdDetailField As EtdDetail

        Private customDeliveryWindowDetailField As CustomDeliveryWindowDetail

        ''' <summary>
        ''' Unwrapped: each code becomes its own SpecialServiceTypes element, and duplicates in the
        ''' array are written as many times as they appear.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>
        Public Property SpecialServiceTypes() As ShipmentSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set(value As ShipmentSpecialServiceType())
                Me.specialServiceTypesField = value
            End Set
        End Property

        Public Property CodDetail() As CodDetail
            Get
                Return Me.codDetailField
            End Get
            Set(value As CodDetail)
                Me.codDetailField = value
            End Set
        End Property

        Public Property DeliveryOnInvoiceAcceptanceDetail() As DeliveryOnInvoiceAcceptanceDetail
            Get
                Return Me.deliveryOnInvoiceAcceptanceDetailField
            End Get
            Set(value As DeliveryOnInvoiceAcceptanceDetail)
                Me.deliveryOnInvoiceAcceptanceDetailField = value
            End Set
        End Property

        Public Property HoldAtLocationDetail() As HoldAtLocationDetail
            Get
                Return Me.holdAtLocationDetailField
            End Get
            Set(value As HoldAtLocationDetail)
                Me.holdAtLocationDetailField = value
            End Set
        End Property

        Public Property EMailNotificationDetail() As EMailNotificationDetail
            Get
                Return Me.eMailNotificationDetailField
            End Get
            Set(value As EMailNotificationDetail)
                Me.eMailNotificationDetailField = value
            End Set
        End Property

        Public Property ReturnShipmentDetail() As ReturnShipmentDetail
            Get
                Return Me.returnShipmentDetailField
            End Get
            Set(value As ReturnShipmentDetail)
                Me.returnShipmentDetailField = value
            End Set
        End Property

        Public Property PendingShipmentDetail() As PendingShipmentDetail
            Get
                Return Me.pendingShipmentDetailField
            End Get
            Set(value As PendingShipmentDetail)
                Me.pendingShipmentDetailField = value
            End Set
        End Property

        Public Property InternationalControlledExportDetail() As InternationalControlledExportDetail
            Get
                Return Me.internationalControlledExportDetailField
            End Get
            Set(value As InternationalControlledExportDetail)
                Me.internationalControlledExportDetailField = value
            End Set
        End Property

        Public Property InternationalTrafficInArmsRegulationsDetail() As InternationalTrafficInArmsRegulationsDetail
            Get
                Return Me.internationalTrafficInArmsRegulationsDetailField
            End Get
            Set(value As InternationalTrafficInArmsRegulationsDetail)
                Me.internationalTrafficInArmsRegulationsDetailField = value
            End Set
        End Property

        Public Property ShipmentDryIceDetail() As ShipmentDryIceDetail
            Get
                Return Me.shipmentDryIceDetailField
            End Get
            Set(value As ShipmentDryIceDetail)
                Me.shipmentDryIceDetailField = value
            End Set
        End Property

        Public Property HomeDeliveryPremiumDetail() As HomeDeliveryPremiumDetail
            Get
                Return Me.homeDeliveryPremiumDetailField
            End Get
            Set(value As HomeDeliveryPremiumDetail)
                Me.homeDeliveryPremiumDetailField = value
            End Set
        End Property

        Public Property FreightGuaranteeDetail() As FreightGuaranteeDetail
            Get
                Return Me.freightGuaranteeDetailField
            End Get
            Set(value As FreightGuaranteeDetail)
                Me.freightGuaranteeDetailField = value
            End Set
        End Property

        Public Property EtdDetail() As EtdDetail
            Get
                Return Me.etdDetailField
            End Get
            Set(value As EtdDetail)
                Me.etdDetailField = value
            End Set
        End Property

        Public Property CustomDeliveryWindowDetail() As CustomDeliveryWindowDetail
            Get
                Return Me.customDeliveryWindowDetailField
            End Get
            Set(value As CustomDeliveryWindowDetail)
                Me.customDeliveryWindowDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the collection amount, charge rules and the parties tied to the collected funds. Only
    ''' ReferenceIndicator is optional through a flag. CollectionType is a value type written
    ''' whenever a CodDetail is serialized.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class CodDetail

        Private codCollectionAmountField As Money

        Private addTransportationChargesDetailField As CodAddTransportationChargesDetail

        Private collectionTypeField As CodCollectionType

        ''' <summary>
        ''' A full Party, so it can carry an account number and Tins, unlike the financial
        ''' institution below, which is only a ContactAndAddress.
        ''' </summary>
        Private codRecipientField As Party

        Private financialInstitutionContactAndAddressField As ContactAndAddress

        Private remitToNameField As String

        Private referenceIndicatorField As CodReturnReferenceIndicatorType

        Private referenceIndicatorFieldSpecified As Boolean

        Private returnTrackingIdField As TrackingId

        Public Property CodCollectionAmount() As Money
            Get
                Return Me.codCollectionAmountField
            End Get
            Set(value As Money)
                Me.codCollectionAmountField = value
            End Set
        End Property

        Public Property AddTransportationChargesDetail() As CodAddTransportationChargesDetail
            Get
                Return Me.addTransportationChargesDetailField
            End Get
            Set(value As CodAddTransportationChargesDetail)
                Me.addTransportationChargesDetailField = value
            End Set
        End Property

        Public Property CollectionType() As CodCollectionType
            Get
                Return Me.collectionTypeField
            End Get
            Set(value As CodCollectionType)
                Me.collectionTypeField = value
            End Set
        End Property

        Public Property CodRecipient() As Party
            Get
                Return Me.codRecipientField
            End Get
            Set(value As Party)
                Me.codRecipientField = value
            End Set
        End Property

        Public Property FinancialInstitutionContactAndAddress() As ContactAndAddress
            Get
                Return Me.financialInstitutionContactAndAddressField
            End Get
            Set(value As ContactAndAddress)
                Me.financialInstitutionContactAndAddressField = value
            End Set
        End Property

        Public Property RemitToName() As String
            Get
                Return Me.remitToNameField
            End Get
            Set(value As String)
                Me.remitToNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Sent only when ReferenceIndicatorSpecified is True. Otherwise the enum's zero value
        ''' never appears in the XML.
        ''' </summary>
        Public Property ReferenceIndicator() As CodReturnReferenceIndicatorType
            Get
                Return Me.referenceIndicatorField
            End Get
            Set(value As CodReturnReferenceIndicatorType)
                Me.referenceIndicatorField = value
            End Set
        End Property

        ''' <summary>
        ''' Presence flag kept out of the XML by XmlIgnore. The serializer uses it to gate
        ''' ReferenceIndicator and sets it on reading when that element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ReferenceIndicatorSpecified() As Boolean
            Get
                Return Me.referenceIndicatorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.referenceIndicatorFieldSpecified = value
            End Set
        End Property

        Public Property ReturnTrackingId() As TrackingId
            Get
                Return Me.returnTrackingIdField
            End Get
            Set(value As TrackingId)
                Me.returnTrackingIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Three optional enums, each with its own Specified flag, and every flag is checked
    ''' separately, so any subset can be sent. For example, only ChargeBasisSpecified True writes
    ''' just ChargeBasis, and all three False writes an empty element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class CodAddTransportationChargesDetail

        Private rateTypeBasisField As RateTypeBasisType

        Private rateTypeBasisFieldSpecified As Boolean

        Private chargeBasisField As CodAddTransportationChargeBasisType

        Private chargeBasisFieldSpecified As Boolean

        Private chargeBasisLevelField As ChargeBasisLevelType

        Private chargeBasisLevelFieldSpecified As Boolean

        Public Property RateTypeBasis() As RateTypeBasisType
            Get
                Return Me.rateTypeBasisField
            End Get
            Set(value As RateTypeBasisType)
                Me.rateTypeBasisField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates RateTypeBasis only. It has no effect on the other two enums in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RateTypeBasisSpecified() As Boolean
            Get
                Return Me.rateTypeBasisFieldSpecified
            End Get
            Set(value As Boolean)
                Me.rateTypeBasisFieldSpecified = value
            End Set
        End Property

        Public Property ChargeBasis() As CodAddTransportationChargeBasisType
            Get
                Return Me.chargeBasisField
            End Get
            Set(value As CodAddTransportationChargeBasisType)
                Me.chargeBasisField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates ChargeBasis independently of the other flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ChargeBasisSpecified() As Boolean
            Get
                Return Me.chargeBasisFieldSpecified
            End Get
            Set(value As Boolean)
                Me.chargeBasisFieldSpecified = value
            End Set
        End Property

        Public Property ChargeBasisLevel() As ChargeBasisLevelType
            Get
                Return Me.chargeBasisLevelField
            End Get
            Set(value As ChargeBasisLevelType)
                Me.chargeBasisLevelField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates ChargeBasisLevel independently of the other flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ChargeBasisLevelSpecified() As Boolean
            Get
                Return Me.chargeBasisLevelFieldSpecified
            End Get
            Set(value As Boolean)
                Me.chargeBasisLevelFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Only TrackingIdType needs a flag. The three string members are left out when Nothing, so a
    ''' TrackingId with just TrackingNumber set writes a single child element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class TrackingId

        Private trackingIdTypeField As TrackingIdType

        Private trackingIdTypeFieldSpecified As Boolean

        Private formIdField As String

        Private uspsApplicationIdField As String

        Private trackingNumberField As String

        Public Property TrackingIdType() As TrackingIdType
            Get
                Return Me.trackingIdTypeField
            End Get
            Set(value As TrackingIdType)
                Me.trackingIdTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Gate for TrackingIdType. When False the type is omitted even if the enum field holds a
        ''' non-zero value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TrackingIdTypeSpecified() As Boolean
            Get
                Return Me.trackingIdTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.trackingIdTypeFieldSpecified = value
            End Set
        End Property

        Public Property FormId() As String
            Get
                Return Me.formIdField
            End Get
            Set(value As String)
                Me.formIdField = value
            End Set
        End Property

        Public Property UspsApplicationId() As String
            Get
                Return Me.uspsApplicationIdField
            End Get
            Set(value As String)
                Me.uspsApplicationIdField = value
            End Set
        End Property

        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set(value As String)
                Me.trackingNumberField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a Party with a TrackingId. Both are references, so each is omitted when Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class DeliveryOnInvoiceAcceptanceDetail

        Private recipientField As Party

        Private trackingIdField As TrackingId

        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set(value As Party)
                Me.recipientField = value
            End Set
        End Property

        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set(value As TrackingId)
                Me.trackingIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' PhoneNumber and the location are optional references, and LocationType is emitted only when
    ''' LocationTypeSpecified is True.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class HoldAtLocationDetail

        Private phoneNumberField As String

        Private locationContactAndAddressField As ContactAndAddress

        Private locationTypeField As FedExLocationType

        Private locationTypeFieldSpecified As Boolean

        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set(value As String)
                Me.phoneNumberField = value
            End Set
        End Property

        Public Property LocationContactAndAddress() As ContactAndAddress
            Get
                Return Me.locationContactAndAddressField
            End Get
            Set(value As ContactAndAddress)
                Me.locationContactAndAddressField = value
            End Set
        End Property

        Public Property LocationType() As FedExLocationType
            Get
                Return Me.locationTypeField
            End Get
            Set(value As FedExLocationType)
                Me.locationTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to False, so a LocationType assigned without also setting this flag never
        ''' reaches the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property LocationTypeSpecified() As Boolean
            Get
                Return Me.locationTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.locationTypeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds an aggregation type that is optional through its flag, a free-text message, and an
    ''' unwrapped list of recipients.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Class EMailNotificationDetail

        Private aggregationTypeField As EMailNotificationAggregationType

        Private aggregationTypeFieldSpecified As Boolean

        Private personalMessageField As String

        Private recipientsField() As EMailNotificationRecipient

        Public Property AggregationType() As EMailNotificationAggregationType
            Get
                Return Me.aggregationTypeField
            End Get
            Set(value As EMailNotificationAggregationType)
                Me.aggregationTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for AggregationType. It is XmlIgnore'd and read by the serializer through
        ''' the Specified naming pattern.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property AggregationTypeSpecified() As Boolean
            Get
                Return Me.aggregationTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.aggregationTypeFieldSpecified = value
            End Set
        End Property

        Public Property PersonalMessage() As String
            Get
                Return Me.personalMessageField
            End Get
            Set(value As String)
                Me.personalMessageField = value
            End Set
        End Property

        ''' <summary>
        ''' Each recipient becomes a sibling Recipients element directly inside this detail. Nothing
        ''' or a zero-length array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Recipients")>
        Public Property Recipients() As EMailNotificationRecipient()
            Get
                Return Me.recipientsField
            End Get
            Set(value As EMailNotificationRecipient())
                Me.recipientsField = value
            End Set
        End Property
    End Class

End Namespace
