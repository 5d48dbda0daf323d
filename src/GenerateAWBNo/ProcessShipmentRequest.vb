' Declares XML-serializable data classes in a shipping web service's v17 namespace, plus
' event-argument classes that return the results of asynchronous service calls.
' ProcessShipmentRequest is the outgoing root that bundles authentication, client, transaction,
' version and shipment data. ProcessTagReply and the nested rating, cash-on-delivery and
' hazardous-goods classes hold what comes back. Every property of the data classes passes straight
' through to a private field with no validation, so the behaviour comes from XmlSerializer
' conventions: a paired XxxSpecified flag decides whether its value-type member is written,
' Nothing references are left out, and arrays marked with XmlElement become repeated sibling
' elements. Each completed-event class keeps the Object array passed to its constructor and
' returns the first item, typed, through Result.
Imports System.Xml.Serialization

Namespace GenerateAWBNo

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>
    Public Class PackageRateDetail

        ''' <summary>
        ''' This field is enum-typed, so it can never be Nothing. Until it is assigned it holds the
        ''' enum's zero value, which is why the flag below is needed to tell an unsent rate type
        ''' from that value.
        ''' </summary>
        Private rateTypeField As ReturnedRateType

        ''' <summary>
        ''' XmlSerializer pairs this flag with RateType through the Specified suffix. When it is
        ''' False during serialization, the RateType element is left out. During deserialization it
        ''' becomes True only when the element was present.
        ''' </summary>
        Private rateTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Follows the same pattern as the rate type: it is written only when
        ''' RatedWeightMethodSpecified is True, whatever value is stored here.
        ''' </summary>
        Private ratedWeightMethodField As RatedWeightMethod

        Private ratedWeightMethodFieldSpecified As Boolean

        ''' <summary>
        ''' The minimum charge type is also an enum, so MinimumChargeTypeSpecified alone decides
        ''' whether it reaches the XML.
        ''' </summary>
        Private minimumChargeTypeField As MinimumChargeType

        Private minimumChargeTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Weight is a class reference, so no Specified flag is needed. Leaving it Nothing keeps
        ''' the BillingWeight element out of the XML, and after deserialization Nothing means the
        ''' reply carried no such element.
        ''' </summary>
        Private billingWeightField As Weight

        ''' <summary>
        ''' DimWeight and OversizeWeight follow the same rule as BillingWeight. The three are stored
        ''' independently, and nothing in this class compares them or derives one from another.
        ''' </summary>
        Private dimWeightField As Weight

        Private oversizeWeightField As Weight

        ''' <summary>
        ''' The Money fields from here down to totalRebatesField are independent references. No
        ''' property sums, nets or cross-checks them, so NetCharge holds exactly what was set or
        ''' received, not a figure computed from the other charges.
        ''' </summary>
        Private baseChargeField As Money

        Private totalFreightDiscountsField As Money

        Private netFreightField As Money

        Private totalSurchargesField As Money

        Private netFedExChargeField As Money

        Private totalTaxesField As Money

        Private netChargeField As Money

        Private totalRebatesField As Money

        ''' <summary>
        ''' This is held as an array, not a list. The XmlElement attribute on FreightDiscounts
        ''' writes each item as a separate FreightDiscounts element directly under this type, with
        ''' no wrapper, so three discounts produce three sibling elements.
        ''' </summary>
        Private freightDiscountsField() As RateDiscount

        Private rebatesField() As Rebate

        Private surchargesField() As Surcharge

        Private taxesField() As Tax

        ''' <summary>
        ''' VariableHandlingCharges is a single reference, not an array, so at most one such element
        ''' appears for a package.
        ''' </summary>
        Private variableHandlingChargesField As VariableHandlingCharges

        '''<summary>
        '''Identifies the rate type used in this quote.
        '''</summary>
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set(ByVal value As ReturnedRateType)
                Me.rateTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RateTypeSpecified() As Boolean
            Get
                Return Me.rateTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting this to True is the caller's job after assigning RateType. Assigning
                ' RateType alone changes nothing in the serialized output, because its setter does
                ' not touch this flag.
                Me.rateTypeFieldSpecified = value
            End Set
        End Property

        '''<summary>
        '''Identifies the applicable weight rate category used in this quote.
        '''</summary>
        Public Property RatedWeightMethod() As RatedWeightMethod
            Get
                Return Me.ratedWeightMethodField
            End Get
            Set(ByVal value As RatedWeightMethod)
                Me.ratedWeightMethodField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RatedWeightMethodSpecified() As Boolean
            Get
                Return Me.ratedWeightMethodFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Clearing this flag suppresses the element even when RatedWeightMethod holds a
                ' deliberate value. The stored value itself is left unchanged.
                Me.ratedWeightMethodFieldSpecified = value
            End Set
        End Property

        '''<summary>
        '''Identifies the minimum charge type that was applied to this package for this quote. The minimum charge type is the lowest rate that can be applied based on certain business rules. All minimum charge types are not applicable to every service.
        '''</summary>
        Public Property MinimumChargeType() As MinimumChargeType
            Get
                Return Me.minimumChargeTypeField
            End Get
            Set(ByVal value As MinimumChargeType)
                Me.minimumChargeTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property MinimumChargeTypeSpecified() As Boolean
            Get
                Return Me.minimumChargeTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting this to True while MinimumChargeType was never assigned sends the enum's
                ' zero value, not an empty element.
                Me.minimumChargeTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property BillingWeight() As Weight
            Get
                Return Me.billingWeightField
            End Get
            Set(ByVal value As Weight)
                Me.billingWeightField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DimWeight() As Weight
            Get
                Return Me.dimWeightField
            End Get
            Set(ByVal value As Weight)
                Me.dimWeightField = value
            End Set
        End Property

        '''<remarks/>
        Public Property OversizeWeight() As Weight
            Get
                Return Me.oversizeWeightField
            End Get
            Set(ByVal value As Weight)
                Me.oversizeWeightField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BaseCharge() As Money
            Get
                Return Me.baseChargeField
            End Get
            Set(ByVal value As Money)
                ' Stores the Money reference itself. Changes made later through the caller's own
                ' reference appear here and in any later serialization.
                Me.baseChargeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TotalFreightDiscounts() As Money
            Get
                Return Me.totalFreightDiscountsField
            End Get
            Set(ByVal value As Money)
                Me.totalFreightDiscountsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property NetFreight() As Money
            Get
                Return Me.netFreightField
            End Get
            Set(ByVal value As Money)
                Me.netFreightField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TotalSurcharges() As Money
            Get
                Return Me.totalSurchargesField
            End Get
            Set(ByVal value As Money)
                Me.totalSurchargesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property NetFedExCharge() As Money
            Get
                Return Me.netFedExChargeField
            End Get
            Set(ByVal value As Money)
                Me.netFedExChargeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TotalTaxes() As Money
            Get
                Return Me.totalTaxesField
            End Get
            Set(ByVal value As Money)
                Me.totalTaxesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property NetCharge() As Money
            Get
                Return Me.netChargeField
            End Get
            Set(ByVal value As Money)
                Me.netChargeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TotalRebates() As Money
            Get
                Return Me.totalRebatesField
            End Get
            Set(ByVal value As Money)
                Me.totalRebatesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>
        Public Property FreightDiscounts() As RateDiscount()
            Get
                ' Returns the stored array instance itself, so writing into one of its slots
                ' changes this object's state directly.
                Return Me.freightDiscountsField
            End Get
            Set(ByVal value As RateDiscount())
                ' Keeps the caller's array reference. Later edits the caller makes to that array
                ' show up here. Both Nothing and a zero-length array produce no FreightDiscounts
                ' elements.
                Me.freightDiscountsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set(ByVal value As Rebate())
                ' Each Rebate is written as its own Rebates element, in the order it sits in the
                ' array.
                Me.rebatesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set(ByVal value As Surcharge())
                ' Surcharges behaves like Rebates: one Surcharges element per item, with no
                ' wrapper, and nothing emitted for Nothing.
                Me.surchargesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>
        Public Property Taxes() As Tax()
            Get
                Return Me.taxesField
            End Get
            Set(ByVal value As Tax())
                ' Taxes are stored alongside TotalTaxes, but the two are never reconciled here;
                ' each is set and read on its own.
                Me.taxesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property VariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.variableHandlingChargesField
            End Get
            Set(ByVal value As VariableHandlingCharges)
                ' Replaces any previous handling-charge object outright; the old one is not merged
                ' or inspected.
                Me.variableHandlingChargesField = value
            End Set
        End Property
    End Class

    '''<summary>
    '''COD Return Package and Label Details
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>
    Public Class CodReturnPackageDetail

        ''' <summary>
        ''' The collection amount is a Money reference with no Specified flag, so leaving it Nothing
        ''' omits it from the return package detail.
        ''' </summary>
        Private collectionAmountField As Money

        Private adjustmentTypeField As CodAdjustmentType

        ''' <summary>
        ''' AdjustmentType is sent only when this is True. Because the enum field always holds some
        ''' value, this flag is the only way to express that the optional adjustment is absent.
        ''' </summary>
        Private adjustmentTypeFieldSpecified As Boolean

        ''' <summary>
        ''' A Boolean defaults to False, so without ElectronicSpecified a deliberate False could not
        ''' be told apart from a field that was never set.
        ''' </summary>
        Private electronicField As Boolean

        ''' <summary>
        ''' During deserialization XmlSerializer sets this to True only when an Electronic element
        ''' was actually read.
        ''' </summary>
        Private electronicFieldSpecified As Boolean

        ''' <summary>
        ''' Barcodes and Label point to other data classes. This type holds them but reads nothing
        ''' from them.
        ''' </summary>
        Private barcodesField As PackageBarcodes

        Private labelField As ShippingDocument

        '''<summary>
        '''Dollar amount of the COD to be collected from the recpient of the return package.
        '''</summary>
        Public Property CollectionAmount() As Money
            Get
                Return Me.collectionAmountField
            End Get
            Set(ByVal value As Money)
                ' Assigning Nothing here removes the CollectionAmount element from the next
                ' serialization.
                Me.collectionAmountField = value
            End Set
        End Property

        '''<summary>
        '''Optional field used in COD return. Indicates if the shipment contents were consolidated or container weights were adjusted.
        '''</summary>
        Public Property AdjustmentType() As CodAdjustmentType
            Get
                Return Me.adjustmentTypeField
            End Get
            Set(ByVal value As CodAdjustmentType)
                Me.adjustmentTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property AdjustmentTypeSpecified() As Boolean
            Get
                Return Me.adjustmentTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Turning this on without setting AdjustmentType sends the enum's zero value.
                Me.adjustmentTypeFieldSpecified = value
            End Set
        End Property

        '''<summary>
        '''Identifies whether or not the label is electronically generated. Not applicable at all to international packages.
        '''</summary>
        Public Property Electronic() As Boolean
            Get
                ' For example, Electronic = False with ElectronicSpecified = False writes nothing.
                ' The same value with the flag set to True writes an Electronic element containing
                ' false.
                Return Me.electronicField
            End Get
            Set(ByVal value As Boolean)
                Me.electronicField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ElectronicSpecified() As Boolean
            Get
                Return Me.electronicFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Clearing this flag hides Electronic from the XML but leaves the stored Boolean
                ' as it was.
                Me.electronicFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Barcodes() As PackageBarcodes
            Get
                Return Me.barcodesField
            End Get
            Set(ByVal value As PackageBarcodes)
                Me.barcodesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Label() As ShippingDocument
            Get
                Return Me.labelField
            End Get
            Set(ByVal value As ShippingDocument)
                Me.labelField = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Hazardous details for a particular package
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>
    Public Class CompletedHazardousPackageDetail

        ''' <summary>
        ''' The reference id is a String, so Nothing keeps the ReferenceId element out of the
        ''' output. No format is enforced on it.
        ''' </summary>
        Private referenceIdField As String

        Private accessibilityField As DangerousGoodsAccessibilityType

        Private accessibilityFieldSpecified As Boolean

        ''' <summary>
        ''' The cargo-aircraft flag is a Boolean with its own Specified partner, so three states are
        ''' possible: not sent, sent as true, or sent as false.
        ''' </summary>
        Private cargoAircraftOnlyField As Boolean

        Private cargoAircraftOnlyFieldSpecified As Boolean

        ''' <summary>
        ''' Regulation is another enum that depends on RegulationSpecified to appear at all.
        ''' </summary>
        Private regulationField As HazardousCommodityRegulationType

        Private regulationFieldSpecified As Boolean

        ''' <summary>
        ''' A Decimal starts at 0, which is a plausible real index, so
        ''' RadioactiveTransportIndexSpecified decides whether 0 means it was sent as zero or not
        ''' sent at all.
        ''' </summary>
        Private radioactiveTransportIndexField As Decimal

        Private radioactiveTransportIndexFieldSpecified As Boolean

        Private labelTypeField As RadioactiveLabelType

        Private labelTypeFieldSpecified As Boolean

        ''' <summary>
        ''' The containers become repeated Containers elements under this package detail, one per
        ''' ValidatedHazardousContainer.
        ''' </summary>
        Private containersField() As ValidatedHazardousContainer

        '''<summary>
        '''Identifies the reference id from the Hazardous package details.
        '''</summary>
        Public Property ReferenceId() As String
            Get
                Return Me.referenceIdField
            End Get
            Set(ByVal value As String)
                Me.referenceIdField = value
            End Set
        End Property

        '''<summary>
        '''Identifies if the package is well accessible, or may experience difficulty from a physical status perspective.
        '''</summary>
        Public Property Accessibility() As DangerousGoodsAccessibilityType
            Get
                Return Me.accessibilityField
            End Get
            Set(ByVal value As DangerousGoodsAccessibilityType)
                Me.accessibilityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property AccessibilitySpecified() As Boolean
            Get
                Return Me.accessibilityFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.accessibilityFieldSpecified = value
            End Set
        End Property

        '''<summary>
        '''Identifies The package is designated for air shipment.
        '''</summary>
        Public Property CargoAircraftOnly() As Boolean
            Get
                Return Me.cargoAircraftOnlyField
            End Get
            Set(ByVal value As Boolean)
                Me.cargoAircraftOnlyField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CargoAircraftOnlySpecified() As Boolean
            Get
                Return Me.cargoAircraftOnlyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' This controls only output and presence tracking. It does not reset
                ' CargoAircraftOnly when it is set to False.
                Me.cargoAircraftOnlyFieldSpecified = value
            End Set
        End Property

        '''<summary>
        '''Identifies The regulatory body that governs movement within its transportation phase.
        '''</summary>
        Public Property Regulation() As HazardousCommodityRegulationType
            Get
                Return Me.regulationField
            End Get
            Set(ByVal value As HazardousCommodityRegulationType)
                Me.regulationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RegulationSpecified() As Boolean
            Get
                Return Me.regulationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.regulationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property RadioactiveTransportIndex() As Decimal
            Get
                Return Me.radioactiveTransportIndexField
            End Get
            Set(ByVal value As Decimal)
                ' Assigning a value does not set RadioactiveTransportIndexSpecified; both must be
                ' set for the index to appear in the XML.
                Me.radioactiveTransportIndexField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RadioactiveTransportIndexSpecified() As Boolean
            Get
                Return Me.radioactiveTransportIndexFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' This flag becomes True on deserialization when the reply includes
                ' RadioactiveTransportIndex, even if the value read is 0.
                Me.radioactiveTransportIndexFieldSpecified = value
            End Set
        End Property

        '''<summary>
        '''Specific information about the content and shipment  radioactive product. Radioactive content shipments must be packaged in accordance with DOT requirements as stipulated in 49 CFR 173.421-427.
        '''</summary>
        Public Property LabelType() As RadioactiveLabelType
            Get
                Return Me.labelTypeField
            End Get
            Set(ByVal value As RadioactiveLabelType)
                ' The label type is written only when LabelTypeSpecified is True.
                Me.labelTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property LabelTypeSpecified() As Boolean
            Get
                Return Me.labelTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.labelTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Containers")>
        Public Property Containers() As ValidatedHazardousContainer()
            Get
                Return Me.containersField
            End Get
            Set(ByVal value As ValidatedHazardousContainer())
                ' Stores the array as given. Nothing and an empty array both leave the package
                ' with no Containers elements.
                Me.containersField = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Container of validated hazardous details
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>
    Public Class ValidatedHazardousContainer

        ''' <summary>
        ''' QValue is a Decimal, so like the transport index it needs QValueSpecified to distinguish
        ''' an unsent value from 0.
        ''' </summary>
        Private qValueField As Decimal

        Private qValueFieldSpecified As Boolean

        ''' <summary>
        ''' The commodities are held as an array and written as repeated HazardousCommodities
        ''' elements inside this container.
        ''' </summary>
        Private hazardousCommoditiesField() As ValidatedHazardousCommodityContent

        '''<summary>
        '''Multiplication factor, for the Index Category to increase the Transport Index Quantity to include the quantity of other radioactive commodities
        '''</summary>
        Public Property QValue() As Decimal
            Get
                Return Me.qValueField
            End Get
            Set(ByVal value As Decimal)
                ' The setter stores any Decimal, including negative values; no range is enforced
                ' in this class.
                Me.qValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property QValueSpecified() As Boolean
            Get
                Return Me.qValueFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qValueFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("HazardousCommodities")>
        Public Property HazardousCommodities() As ValidatedHazardousCommodityContent()
            Get
                Return Me.hazardousCommoditiesField
            End Get
            Set(ByVal value As ValidatedHazardousCommodityContent())
                ' The same array instance is kept, so one array assigned to two containers is
                ' shared between them.
                Me.hazardousCommoditiesField = value
            End Set
        End Property
    End Class

    '''<summary>
    '''The specific commodity details for a hazardous commodity within a package.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>
    Public Class ValidatedHazardousCommodityContent

        ''' <summary>
        ''' Description and Quantity are class references that are emitted only when not Nothing;
        ''' the commodity content reads neither of them.
        ''' </summary>
        Private descriptionField As ValidatedHazardousCommodityDescription

        Private quantityField As HazardousCommodityQuantityDetail

        ''' <summary>
        ''' MassPoints is a Decimal guarded by MassPointsSpecified, for the same zero-versus-absent
        ''' reason as the other Decimal fields.
        ''' </summary>
        Private massPointsField As Decimal

        Private massPointsFieldSpecified As Boolean

        Private optionsField As HazardousCommodityOptionDetail

        Private netExplosiveDetailField As NetExplosiveDetail

        '''<summary>
        '''General Description of the commodity.
        '''</summary>
        Public Property Description() As ValidatedHazardousCommodityDescription
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As ValidatedHazardousCommodityDescription)
                ' Replaces the description reference; no copy is made of the object passed in.
                Me.descriptionField = value
            End Set
        End Property

        '''<summary>
        '''Specifies the total quantity of the commodity reflected in its units and associated packaging.
        '''</summary>
        Public Property Quantity() As HazardousCommodityQuantityDetail
            Get
                Return Me.quantityField
            End Get
            Set(ByVal value As HazardousCommodityQuantityDetail)
                Me.quantityField = value
            End Set
        End Property

        '''<summary>
        '''The mass of an explosive substance or article excluding packaging materials
        '''</summary>
        Public Property MassPoints() As Decimal
            Get
                Return Me.massPointsField
            End Get
            Set(ByVal value As Decimal)
                Me.massPointsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property MassPointsSpecified() As Boolean
            Get
                Return Me.massPointsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' This must be set to True alongside MassPoints for the mass to be sent.
                Me.massPointsFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Options() As HazardousCommodityOptionDetail
            Get
                Return Me.optionsField
            End Get
            Set(ByVal value As HazardousCommodityOptionDetail)
                Me.optionsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property NetExplosiveDetail() As NetExplosiveDetail
            Get
                ' Returns whatever NetExplosiveDetail object was stored, or Nothing if none was
                ' set or received.
                Return Me.netExplosiveDetailField
            End Get
            Set(ByVal value As NetExplosiveDetail)
                Me.netExplosiveDetailField = value
            End Set
        End Property
    End Class

    '''<summary>
    '''This is used to describe all the relevant information about a commodity  A commodity is used to described the specific product in the shipment, usually for a hazardous material shipment
    '''that is considered to be dangerous upon transport or shipment.  The commodity description is the lowest level of granularity in a HazardousShipmentDetailParent/Surrogate  description.
    '''shipment.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>
    Public Class ValidatedHazardousCommodityDescription

        ''' <summary>
        ''' Every member of this description is either a String, a String array or an enum array,
        ''' except PackingGroup, which is the only one with a Specified flag.
        ''' </summary>
        Private idField As String

        ''' <summary>
        ''' This is kept as a String although its XML schema type is nonNegativeInteger, so .NET
        ''' applies no numeric range to it. The text itself must already be a non-negative whole
        ''' number, such as 12.
        ''' </summary>
        Private sequenceNumberField As String

        Private packingGroupField As HazardousCommodityPackingGroupType

        Private packingGroupFieldSpecified As Boolean

        Private packingInstructionsField As String

        Private properShippingNameField As String

        Private properShippingNameAndDescriptionField As String

        Private technicalNameField As String

        Private hazardClassField As String

        ''' <summary>
        ''' Subsidiary classes are a String array. Each entry is written as its own
        ''' SubsidiaryClasses element, so a commodity with two secondary classes produces two
        ''' sibling elements.
        ''' </summary>
        Private subsidiaryClassesField() As String

        Private symbolsField As String

        Private tunnelRestrictionCodeField As String

        Private specialProvisionsField As String

        ''' <summary>
        ''' An array of enum values needs no Specified flag, because the array being Nothing or
        ''' empty is what leaves the Attributes elements out.
        ''' </summary>
        Private attributesField() As HazardousCommodityAttributeType

        Private authorizationField As String

        Private labelTextField As String

        '''<remarks/>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set(ByVal value As String)
                Me.idField = value
            End Set
        End Property

        '''<summary>
        '''Not intended to be used by the client.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set(ByVal value As String)
                ' Accepts any string. Nothing here checks that the value parses as a non-negative
                ' integer.
                Me.sequenceNumberField = value
            End Set
        End Property

        '''<summary>
        '''Reflects the packaging group designation as defined http://www.dot.gov/Indexpage.html.
        '''</summary>
        Public Property PackingGroup() As HazardousCommodityPackingGroupType
            Get
                Return Me.packingGroupField
            End Get
            Set(ByVal value As HazardousCommodityPackingGroupType)
                Me.packingGroupField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PackingGroupSpecified() As Boolean
            Get
                Return Me.packingGroupFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' PackingGroup reaches the XML only when this is True, since the enum field always
                ' holds a value.
                Me.packingGroupFieldSpecified = value
            End Set
        End Property

        '''<summary>
        '''This represents comments / additional information about how a commodity should be packaged
        '''</summary>
        Public Property PackingInstructions() As String
            Get
                Return Me.packingInstructionsField
            End Get
            Set(ByVal value As String)
                Me.packingInstructionsField = value
            End Set
        End Property

        '''<summary>
        '''Primarily intended for use in ground/SmartPost shipments, this provides a field useful for dangerous goods that must be tracked by using their proper name as stipulated in 49CFR 172.101
        '''</summary>
        Public Property ProperShippingName() As String
            Get
                Return Me.properShippingNameField
            End Get
            Set(ByVal value As String)
                Me.properShippingNameField = value
            End Set
        End Property

        '''<summary>
        '''The name and description of the commodity when combined fit in the output field
        '''</summary>
        Public Property ProperShippingNameAndDescription() As String
            Get
                Return Me.properShippingNameAndDescriptionField
            End Get
            Set(ByVal value As String)
                Me.properShippingNameAndDescriptionField = value
            End Set
        End Property

        '''<summary>
        '''This is a subset of ProperShippingName Value - this is a scientific or technical name or description.
        '''</summary>
        Public Property TechnicalName() As String
            Get
                Return Me.technicalNameField
            End Get
            Set(ByVal value As String)
                Me.technicalNameField = value
            End Set
        End Property

        '''<summary>
        '''The hazard class of the commodity.
        '''</summary>
        Public Property HazardClass() As String
            Get
                Return Me.hazardClassField
            End Get
            Set(ByVal value As String)
                Me.hazardClassField = value
            End Set
        End Property

        '''<summary>
        '''Secondary classifications for the commodity, if applicable.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute("SubsidiaryClasses")>
        Public Property SubsidiaryClasses() As String()
            Get
                Return Me.subsidiaryClassesField
            End Get
            Set(ByVal value As String())
                ' Keeps the caller's array, so later changes to its entries are reflected in this
                ' description.
                Me.subsidiaryClassesField = value
            End Set
        End Property

        '''<summary>
        '''Field is pass-through to support capabilities of ground carriers to include special handling symbols
        '''</summary>
        Public Property Symbols() As String
            Get
                Return Me.symbolsField
            End Get
            Set(ByVal value As String)
                Me.symbolsField = value
            End Set
        End Property

        '''<summary>
        '''Pass-through field to support ground carrier markings - Generally will appear in white, possibly italicized text in parentheses after the Proper Shipping Name in GROUND shippping labels.
        '''</summary>
        Public Property TunnelRestrictionCode() As String
            Get
                Return Me.tunnelRestrictionCodeField
            End Get
            Set(ByVal value As String)
                Me.tunnelRestrictionCodeField = value
            End Set
        End Property

        '''<summary>
        '''For air shipments only, special provisions or restrictions for commodities as listed In 49 CFR 172.102. Examples: 1 ; 2 ; 78.
        '''</summary>
        Public Property SpecialProvisions() As String
            Get
                Return Me.specialProvisionsField
            End Get
            Set(ByVal value As String)
                Me.specialProvisionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Attributes")>
        Public Property Attributes() As HazardousCommodityAttributeType()
            Get
                Return Me.attributesField
            End Get
            Set(ByVal value As HazardousCommodityAttributeType())
                ' Stores the enum array reference unchanged, and duplicate attribute values are
                ' kept as given.
                Me.attributesField = value
            End Set
        End Property

        '''<summary>
        '''Loose/Complete/OptimumNet
        '''</summary>
        Public Property Authorization() As String
            Get
                Return Me.authorizationField
            End Get
            Set(ByVal value As String)
                Me.authorizationField = value
            End Set
        End Property

        '''<summary>
        '''This is a free-form text field provided on shipments within the United States that will appear on petroleum labels.
        '''</summary>
        Public Property LabelText() As String
            Get
                Return Me.labelTextField
            End Get
            Set(ByVal value As String)
                ' The label text is stored and returned verbatim; no length or character limit is
                ' applied here.
                Me.labelTextField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>
    Public Class ProcessShipmentRequest

        ''' <summary>
        ''' This is the outgoing request root. Each of its five members is a reference with no flag,
        ''' so any member left Nothing is simply absent from the request XML.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        ''' <summary>
        ''' The version travels with every request and is echoed in replies such as ProcessTagReply;
        ''' this class does not check it.
        ''' </summary>
        Private versionField As VersionId

        ''' <summary>
        ''' RequestedShipment carries the shipment itself; the other members describe who is calling
        ''' and how.
        ''' </summary>
        Private requestedShipmentField As RequestedShipment

        '''<summary>
        '''Descriptive data to be used in authentication of the sender's identity (and right to use FedEx web services).
        '''</summary>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(ByVal value As WebAuthenticationDetail)
                ' Assigning the authentication object stores its reference, so edits made to it
                ' afterward are sent with the request.
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<summary>
        '''Descriptive data identifying the client submitting the transaction.
        '''</summary>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(ByVal value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<summary>
        '''Data that is echoed back to the client for each request.
        '''</summary>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(ByVal value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<summary>
        '''Identifies the version/level of a service operation expected by a caller (in each request) and returned by the server (in each reply).
        '''</summary>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(ByVal value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<summary>
        '''Shipment characteristics (including packages and operational instructions) relevant to this request.
        '''</summary>
        Public Property RequestedShipment() As RequestedShipment
            Get
                Return Me.requestedShipmentField
            End Get
            Set(ByVal value As RequestedShipment)
                ' Setting RequestedShipment to Nothing leaves the request without its shipment
                ' element.
                Me.requestedShipmentField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>
    Public Class ProcessTagReply

        ''' <summary>
        ''' Unlike the enum members above, HighestSeverity has no Specified partner, so
        ''' XmlSerializer always writes it. When a reply lacks the element, the field keeps the
        ''' enum's zero value instead of signalling that it was absent.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType

        ''' <summary>
        ''' Notifications arrive as repeated Notifications elements and are collected into this
        ''' array in document order.
        ''' </summary>
        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' CompletedShipmentDetail is a reference that stays Nothing when the reply carries no
        ''' completed details.
        ''' </summary>
        Private completedShipmentDetailField As CompletedShipmentDetail

        '''<summary>
        '''The severity of the highest severity condition encountered when executing the request.
        '''</summary>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(ByVal value As NotificationSeverityType)
                ' The setter accepts any enum value; it does not recompute the severity from
                ' Notifications.
                Me.highestSeverityField = value
            End Set
        End Property

        '''<summary>
        '''Intended to convey information that may assist a user in acting upon or juxtapose a fault or unsuccessful reply.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(ByVal value As Notification())
                ' Replaces the whole notification array rather than appending to it.
                Me.notificationsField = value
            End Set
        End Property

        '''<summary>
        '''Data echoed back to the customer from the corresponding request.
        '''</summary>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(ByVal value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<summary>
        '''Identifies the version of the Web Service API.
        '''</summary>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(ByVal value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<summary>
        '''Details returned when the shipment processed successfully.
        '''</summary>
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set(ByVal value As CompletedShipmentDetail)
                ' Stores the completed details as given, with no check against HighestSeverity.
                Me.completedShipmentDetailField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class processTagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the raw outcome objects as an untyped array. Only index 0 is ever read, by Result.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly builds these arguments. The
        ''' exception, cancelled and userState values go to AsyncCompletedEventArgs, which exposes
        ''' them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference without copying it or checking its length.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ProcessTagReply
            Get
                ' Throws before any cast when the call failed or was cancelled: a
                ' TargetInvocationException wrapping Error when Error is set, or otherwise an
                ' InvalidOperationException when Cancelled is True.
                Me.RaiseExceptionIfNecessary()
                ' Index 0 must exist: a Nothing results array or an empty one raises an exception
                ' here. An object of another type raises InvalidCastException, while a Nothing
                ' entry is returned as Nothing.
                Return CType(Me.results(0), ProcessTagReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class processShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Follows the same pattern as processTagCompletedEventArgs, except that the first result
        ''' is cast to ProcessShipmentReply, a type distinct from ProcessTagReply.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored now but inspected only when Result is read, so a malformed array
            ' fails late rather than at construction.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ProcessShipmentReply
            Get
                ' Reading Result after a failed or cancelled call throws instead of returning
                ' Nothing, so handlers that want to avoid exceptions should check Error and
                ' Cancelled first.
                Me.RaiseExceptionIfNecessary()
                ' The cast succeeds only if the first item is a ProcessShipmentReply or Nothing.
                Return CType(Me.results(0), ProcessShipmentReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class deleteTagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The delete-tag outcome uses the shared ShipmentReply type rather than a reply type of
        ''' its own.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ShipmentReply
            Get
                Me.RaiseExceptionIfNecessary()
                ' Casts to ShipmentReply, the same type returned by
                ' deleteShipmentCompletedEventArgs and validateShipmentCompletedEventArgs.
                Return CType(Me.results(0), ShipmentReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class deleteShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This has the same storage and failure behaviour as the delete-tag arguments; only the
        ''' class name differs.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ShipmentReply
            Get
                Me.RaiseExceptionIfNecessary()
                ' Because the first result is cast to ShipmentReply, an item of another reply type
                ' such as ProcessShipmentReply would raise InvalidCastException here.
                Return CType(Me.results(0), ShipmentReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class validateShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Arguments for the validate operation, which shares ShipmentReply with the two delete
        ''' operations.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference as passed; the same array is read each time Result is
            ' called.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ShipmentReply
            Get
                Me.RaiseExceptionIfNecessary()
                ' Each read repeats the exception check and the cast; no result is cached.
                Return CType(Me.results(0), ShipmentReply)
            End Get
        End Property
    End Class

End Namespace
