' Holds the data for one package line item of a shipping request, including the dangerous-goods
' declaration nested under its special services, as plain classes that XmlSerializer reads from
' and writes to XML elements in one fixed namespace. Data moves down by containment:
' RequestedPackageLineItem holds PackageSpecialServicesRequested, which holds
' DangerousGoodsDetail. Its Containers hold HazardousCommodityContent entries, and each entry
' carries description, quantity, receptacle, option, radionuclide and explosive detail. No member
' runs any logic, because every property only reads or writes its backing field, so the XML
' matches whatever object graph the caller builds. Value-type members that may be absent come with
' an XmlIgnore'd Boolean ending in Specified, and the caller must set it to True for the value to
' reach the XML.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace GenerateAWBNo
    
    ''' <summary>
    ''' Dangerous-goods declaration for a package, reached through
    ''' PackageSpecialServicesRequested.DangerousGoodsDetail. The attributes map it to an XML type
    ''' in the request namespace. Serializable lets runtime serialization carry its fields, the
    ''' Specified flags included. DebuggerStepThrough makes the debugger skip its accessors, and
    ''' DesignerCategory("code") opens it in code view. Its members take three forms: references
    ''' omitted when Nothing, value types gated by a Specified flag, and arrays written as repeated
    ''' sibling elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class DangerousGoodsDetail
        
        ''' <summary>
        ''' An enum field always holds some value, its zero member by default, so it cannot show on
        ''' its own whether a regulation was chosen. That presence is carried separately by
        ''' regulationFieldSpecified.
        ''' </summary>
        Private regulationField As HazardousCommodityRegulationType
        
        ''' <summary>
        ''' Starts as False. If Regulation is assigned without RegulationSpecified = True, it is
        ''' left out of the XML. When reading, the serializer sets this to True only if a Regulation
        ''' element was present.
        ''' </summary>
        Private regulationFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same enum-plus-flag pattern as regulationField: the field alone cannot tell "unset" from
        ''' the enum's zero member.
        ''' </summary>
        Private accessibilityField As DangerousGoodsAccessibilityType
        
        Private accessibilityFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean's False default looks the same as an explicit False. Together with
        ''' cargoAircraftOnlyFieldSpecified this gives three outcomes: True written, False written,
        ''' or no element at all.
        ''' </summary>
        Private cargoAircraftOnlyField As Boolean
        
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array of option enums with no presence flag: leaving it Nothing is how a caller sends no
        ''' Options elements.
        ''' </summary>
        Private optionsField() As HazardousCommodityOptionType
        
        ''' <summary>
        ''' Enum gated by packingOptionFieldSpecified, so assigning it alone does not put it in the
        ''' XML.
        ''' </summary>
        Private packingOptionField As DangerousGoodsPackingOptionType
        
        Private packingOptionFieldSpecified As Boolean
        
        Private referenceIdField As String
        
        ''' <summary>
        ''' Container entries, each holding its own list of hazardous commodities. This is the path
        ''' from the declaration down to individual commodities.
        ''' </summary>
        Private containersField() As DangerousGoodsContainer
        
        ''' <summary>
        ''' Reference-typed, so no Specified flag is needed: Nothing means the Packaging element is
        ''' omitted.
        ''' </summary>
        Private packagingField As HazardousCommodityPackagingDetail
        
        ''' <summary>
        ''' Signatory text fields live in a separate object, so setting names here means building a
        ''' DangerousGoodsSignatory first and assigning it whole.
        ''' </summary>
        Private signatoryField As DangerousGoodsSignatory
        
        Private emergencyContactNumberField As String
        
        Private offerorField As String
        
        ''' <summary>
        ''' Contact is a reference type, so leaving this Nothing drops the element without any flag.
        ''' </summary>
        Private infectiousSubstanceResponsibleContactField As Contact
        
        Private additionalHandlingField As String
        
        ''' <summary>
        ''' Radioactivity measurements for the declaration as a whole, separate from the
        ''' per-commodity RadionuclideDetail under HazardousCommodityContent.
        ''' </summary>
        Private radioactivityDetailField As RadioactivityDetail
        
        ''' <summary>
        ''' Setting this does not touch RegulationSpecified; the two are independent. Clearing the
        ''' flag later drops the element even though the value stays in the field.
        ''' </summary>
        Public Property Regulation() As HazardousCommodityRegulationType
            Get
                Return Me.regulationField
            End Get
            Set
                Me.regulationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag from being written as an element of its own. XmlSerializer
        ''' pairs it with Regulation only through the name pattern member name plus Specified. If
        ''' either property is renamed, the pairing breaks and the value is then written every time.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RegulationSpecified() As Boolean
            Get
                Return Me.regulationFieldSpecified
            End Get
            Set
                Me.regulationFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Enum paired with AccessibilitySpecified below; both must be set for the element to
        ''' appear. For example, Accessibility assigned with AccessibilitySpecified left False
        ''' writes no Accessibility element.
        ''' </summary>
        Public Property Accessibility() As DangerousGoodsAccessibilityType
            Get
                Return Me.accessibilityField
            End Get
            Set
                Me.accessibilityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AccessibilitySpecified() As Boolean
            Get
                Return Me.accessibilityFieldSpecified
            End Get
            Set
                Me.accessibilityFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A separate flag of the same name lives on HazardousCommodityPackingDetail under each
        ''' commodity description. Setting one does not set the other.
        ''' </summary>
        Public Property CargoAircraftOnly() As Boolean
            Get
                Return Me.cargoAircraftOnlyField
            End Get
            Set
                Me.cargoAircraftOnlyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for CargoAircraftOnly to be written, even when the value is True. Leaving
        ''' it False with CargoAircraftOnly = True sends nothing for this member.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CargoAircraftOnlySpecified() As Boolean
            Get
                Return Me.cargoAircraftOnlyFieldSpecified
            End Get
            Set
                Me.cargoAircraftOnlyFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElementAttribute with no array wrapper writes each item as its own Options element
        ''' directly inside the parent. A two-item array gives two sibling Options elements in array
        ''' order. Duplicates are written as given, since nothing here removes them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Options")>  _
        Public Property Options() As HazardousCommodityOptionType()
            Get
                ' Returns the stored array itself, so changing an item through the returned
                ' reference changes this object too.
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
        
        Public Property PackingOption() As DangerousGoodsPackingOptionType
            Get
                Return Me.packingOptionField
            End Get
            Set
                Me.packingOptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gates PackingOption in the same way RegulationSpecified gates Regulation.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingOptionSpecified() As Boolean
            Get
                Return Me.packingOptionFieldSpecified
            End Get
            Set
                Me.packingOptionFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text with no format check in this class. When it is Nothing, the element is
        ''' omitted.
        ''' </summary>
        Public Property ReferenceId() As String
            Get
                Return Me.referenceIdField
            End Get
            Set
                Me.referenceIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each container becomes its own Containers element in array order, with no wrapping
        ''' element around the set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Containers")>  _
        Public Property Containers() As DangerousGoodsContainer()
            Get
                ' Hands back the live array, so the caller and this object share the same
                ' containers.
                Return Me.containersField
            End Get
            Set
                Me.containersField = value
            End Set
        End Property
        
        Public Property Packaging() As HazardousCommodityPackagingDetail
            Get
                Return Me.packagingField
            End Get
            Set
                Me.packagingField = value
            End Set
        End Property
        
        Public Property Signatory() As DangerousGoodsSignatory
            Get
                Return Me.signatoryField
            End Get
            Set
                Me.signatoryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as free text; this class does not check the number's format.
        ''' </summary>
        Public Property EmergencyContactNumber() As String
            Get
                Return Me.emergencyContactNumberField
            End Get
            Set
                Me.emergencyContactNumberField = value
            End Set
        End Property
        
        Public Property Offeror() As String
            Get
                Return Me.offerorField
            End Get
            Set
                Me.offerorField = value
            End Set
        End Property
        
        Public Property InfectiousSubstanceResponsibleContact() As Contact
            Get
                Return Me.infectiousSubstanceResponsibleContactField
            End Get
            Set
                Me.infectiousSubstanceResponsibleContactField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text written as given; Nothing omits it.
        ''' </summary>
        Public Property AdditionalHandling() As String
            Get
                Return Me.additionalHandlingField
            End Get
            Set
                Me.additionalHandlingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional: Nothing omits the whole radioactivity block, including its Dimensions.
        ''' </summary>
        Public Property RadioactivityDetail() As RadioactivityDetail
            Get
                Return Me.radioactivityDetailField
            End Get
            Set
                Me.radioactivityDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry in DangerousGoodsDetail.Containers. It groups the hazardous commodities packed
    ''' together with their packing type, a free-text container type, a radioactive container class
    ''' and the number of such containers. Two of its value-type members carry Specified flags; the
    ''' rest are references or text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class DangerousGoodsContainer
        
        ''' <summary>
        ''' Enum gated by packingTypeFieldSpecified: left out of the XML unless that flag is True.
        ''' </summary>
        Private packingTypeField As HazardousContainerPackingType
        
        Private packingTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text, unlike PackingType, which is limited to its enum values.
        ''' </summary>
        Private containerTypeField As String
        
        ''' <summary>
        ''' Enum gated by radioactiveContainerClassFieldSpecified, so a non-radioactive container
        ''' can simply leave the flag False.
        ''' </summary>
        Private radioactiveContainerClassField As RadioactiveContainerClassType
        
        Private radioactiveContainerClassFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as text even though the schema type is nonNegativeInteger (see NumberOfContainers).
        ''' Any arithmetic on it needs parsing first, for example "3" to 3.
        ''' </summary>
        Private numberOfContainersField As String
        
        ''' <summary>
        ''' The commodities in this container, one HazardousCommodityContent each.
        ''' </summary>
        Private hazardousCommoditiesField() As HazardousCommodityContent
        
        Public Property PackingType() As HazardousContainerPackingType
            Get
                Return Me.packingTypeField
            End Get
            Set
                Me.packingTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for PackingType to be serialized; the serializer sets it back to True on
        ''' reading when the element exists.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingTypeSpecified() As Boolean
            Get
                Return Me.packingTypeFieldSpecified
            End Get
            Set
                Me.packingTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property ContainerType() As String
            Get
                Return Me.containerTypeField
            End Get
            Set
                Me.containerTypeField = value
            End Set
        End Property
        
        Public Property RadioactiveContainerClass() As RadioactiveContainerClassType
            Get
                Return Me.radioactiveContainerClassField
            End Get
            Set
                Me.radioactiveContainerClassField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of PackingTypeSpecified, so either enum can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RadioactiveContainerClassSpecified() As Boolean
            Get
                Return Me.radioactiveContainerClassFieldSpecified
            End Get
            Set
                Me.radioactiveContainerClassFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer maps the XML Schema nonNegativeInteger type onto String, so the value
        ''' stays as text. Nothing in this class checks that it holds digits or is non-negative.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property NumberOfContainers() As String
            Get
                Return Me.numberOfContainersField
            End Get
            Set
                Me.numberOfContainersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each commodity is written as a separate HazardousCommodities element inside the
        ''' container, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HazardousCommodities")>  _
        Public Property HazardousCommodities() As HazardousCommodityContent()
            Get
                ' Returns the stored array, not a copy.
                Return Me.hazardousCommoditiesField
            End Get
            Set
                Me.hazardousCommoditiesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One commodity inside a container. It bundles the commodity's description, its quantity,
    ''' optional inner receptacles each with its own quantity, label-text options, and radionuclide
    ''' or net-explosive detail. Every member is a reference type, so there are no Specified flags
    ''' at this level, and any member left Nothing is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class HazardousCommodityContent
        
        ''' <summary>
        ''' Classification data for this commodity, held in its own object so it can be built or
        ''' replaced in one assignment.
        ''' </summary>
        Private descriptionField As HazardousCommodityDescription
        
        ''' <summary>
        ''' Uses the same HazardousCommodityQuantityDetail type as each inner receptacle's Quantity.
        ''' Assigning one instance to both places shares it, so a later change through either path
        ''' shows in both.
        ''' </summary>
        Private quantityField As HazardousCommodityQuantityDetail
        
        ''' <summary>
        ''' Zero or more receptacle entries, each holding only a quantity. A Nothing array writes no
        ''' InnerReceptacles elements.
        ''' </summary>
        Private innerReceptaclesField() As HazardousCommodityInnerReceptacleDetail
        
        ''' <summary>
        ''' Unlike DangerousGoodsDetail.Options, which is an array of option enums, this is a single
        ''' object holding a label-text choice and custom text.
        ''' </summary>
        Private optionsField As HazardousCommodityOptionDetail
        
        ''' <summary>
        ''' Relevant to radioactive commodities; Nothing omits it.
        ''' </summary>
        Private radionuclideDetailField As RadionuclideDetail
        
        ''' <summary>
        ''' Relevant to explosive commodities; Nothing omits it. Nothing here stops both this and
        ''' RadionuclideDetail being set on one commodity.
        ''' </summary>
        Private netExplosiveDetailField As NetExplosiveDetail
        
        Public Property Description() As HazardousCommodityDescription
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Quantity() As HazardousCommodityQuantityDetail
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened array: each receptacle becomes a sibling InnerReceptacles element inside the
        ''' commodity content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("InnerReceptacles")>  _
        Public Property InnerReceptacles() As HazardousCommodityInnerReceptacleDetail()
            Get
                Return Me.innerReceptaclesField
            End Get
            Set
                Me.innerReceptaclesField = value
            End Set
        End Property
        
        Public Property Options() As HazardousCommodityOptionDetail
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
        
        Public Property RadionuclideDetail() As RadionuclideDetail
            Get
                Return Me.radionuclideDetailField
            End Get
            Set
                Me.radionuclideDetailField = value
            End Set
        End Property
        
        Public Property NetExplosiveDetail() As NetExplosiveDetail
            Get
                Return Me.netExplosiveDetailField
            End Get
            Set
                Me.netExplosiveDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Identifies and classifies one commodity: identifier, sequence number, packing group and
    ''' details, reportable-quantity flag, names, percentage, hazard classes, label text, processing
    ''' options and authorization text. Four value-type members carry Specified flags. Two string
    ''' arrays are written as repeated elements, and the rest are text or object references.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class HazardousCommodityDescription
        
        ''' <summary>
        ''' Free text identifier; no format is enforced here.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Text holding a schema nonNegativeInteger, so "0" fits but "-1" does not; nothing in this
        ''' class checks it.
        ''' </summary>
        Private sequenceNumberField As String
        
        ''' <summary>
        ''' Enum gated by packingGroupFieldSpecified, so a commodity without a packing group leaves
        ''' the flag False.
        ''' </summary>
        Private packingGroupField As HazardousCommodityPackingGroupType
        
        Private packingGroupFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed, so omitted when Nothing; it carries its own CargoAircraftOnly flag
        ''' pair.
        ''' </summary>
        Private packingDetailsField As HazardousCommodityPackingDetail
        
        ''' <summary>
        ''' Three outcomes together with its flag: True written, False written, or omitted.
        ''' </summary>
        Private reportableQuantityField As Boolean
        
        Private reportableQuantityFieldSpecified As Boolean
        
        Private properShippingNameField As String
        
        Private technicalNameField As String
        
        ''' <summary>
        ''' Decimal keeps the value in base ten, so 12.5 is written as 12.5 with no binary rounding.
        ''' It is written only when PercentageSpecified is True.
        ''' </summary>
        Private percentageField As Decimal
        
        Private percentageFieldSpecified As Boolean
        
        ''' <summary>
        ''' Single text value, while subsidiary classes go in the separate string array below.
        ''' </summary>
        Private hazardClassField As String
        
        ''' <summary>
        ''' Each string becomes its own SubsidiaryClasses element in array order.
        ''' </summary>
        Private subsidiaryClassesField() As String
        
        Private labelTextField As String
        
        ''' <summary>
        ''' Array of enums written as repeated ProcessingOptions elements; no presence flag is
        ''' needed because Nothing omits them all.
        ''' </summary>
        Private processingOptionsField() As HazardousCommodityDescriptionProcessingOptionType
        
        Private authorizationField As String
        
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Schema type nonNegativeInteger mapped onto String, as with NumberOfContainers; for
        ''' example "1" is written as the text 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        Public Property PackingGroup() As HazardousCommodityPackingGroupType
            Get
                Return Me.packingGroupField
            End Get
            Set
                Me.packingGroupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for PackingGroup to be written, whatever enum value the field holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingGroupSpecified() As Boolean
            Get
                Return Me.packingGroupFieldSpecified
            End Get
            Set
                Me.packingGroupFieldSpecified = value
            End Set
        End Property
        
        Public Property PackingDetails() As HazardousCommodityPackingDetail
            Get
                Return Me.packingDetailsField
            End Get
            Set
                Me.packingDetailsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writing False explicitly needs ReportableQuantitySpecified = True; leaving the flag
        ''' False omits the element instead.
        ''' </summary>
        Public Property ReportableQuantity() As Boolean
            Get
                Return Me.reportableQuantityField
            End Get
            Set
                Me.reportableQuantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReportableQuantitySpecified() As Boolean
            Get
                Return Me.reportableQuantityFieldSpecified
            End Get
            Set
                Me.reportableQuantityFieldSpecified = value
            End Set
        End Property
        
        Public Property ProperShippingName() As String
            Get
                Return Me.properShippingNameField
            End Get
            Set
                Me.properShippingNameField = value
            End Set
        End Property
        
        Public Property TechnicalName() As String
            Get
                Return Me.technicalNameField
            End Get
            Set
                Me.technicalNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Percentage = 0 with PercentageSpecified True writes an explicit 0. With the flag
        ''' False nothing is written, so the flag decides, not the number.
        ''' </summary>
        Public Property Percentage() As Decimal
            Get
                Return Me.percentageField
            End Get
            Set
                Me.percentageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentageSpecified() As Boolean
            Get
                Return Me.percentageFieldSpecified
            End Get
            Set
                Me.percentageFieldSpecified = value
            End Set
        End Property
        
        Public Property HazardClass() As String
            Get
                Return Me.hazardClassField
            End Get
            Set
                Me.hazardClassField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened string array: a two-item array gives two consecutive SubsidiaryClasses
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SubsidiaryClasses")>  _
        Public Property SubsidiaryClasses() As String()
            Get
                Return Me.subsidiaryClassesField
            End Get
            Set
                Me.subsidiaryClassesField = value
            End Set
        End Property
        
        Public Property LabelText() As String
            Get
                Return Me.labelTextField
            End Get
            Set
                Me.labelTextField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each enum item becomes a ProcessingOptions element; duplicates pass through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ProcessingOptions")>  _
        Public Property ProcessingOptions() As HazardousCommodityDescriptionProcessingOptionType()
            Get
                Return Me.processingOptionsField
            End Get
            Set
                Me.processingOptionsField = value
            End Set
        End Property
        
        Public Property Authorization() As String
            Get
                Return Me.authorizationField
            End Get
            Set
                Me.authorizationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Packing data nested in a commodity description: a cargo-aircraft-only flag with its presence
    ''' flag, and free-text packing instructions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class HazardousCommodityPackingDetail
        
        ''' <summary>
        ''' Separate from DangerousGoodsDetail.CargoAircraftOnly; each is gated by its own Specified
        ''' flag.
        ''' </summary>
        Private cargoAircraftOnlyField As Boolean
        
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        Private packingInstructionsField As String
        
        Public Property CargoAircraftOnly() As Boolean
            Get
                Return Me.cargoAircraftOnlyField
            End Get
            Set
                Me.cargoAircraftOnlyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as the other Specified members: False keeps CargoAircraftOnly out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CargoAircraftOnlySpecified() As Boolean
            Get
                Return Me.cargoAircraftOnlyFieldSpecified
            End Get
            Set
                Me.cargoAircraftOnlyFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text; Nothing omits the element.
        ''' </summary>
        Public Property PackingInstructions() As String
            Get
                Return Me.packingInstructionsField
            End Get
            Set
                Me.packingInstructionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Amount plus free-text Units and a quantity-type enum. Amount and QuantityType each need
    ''' their Specified flag, while Units is written whenever it is not Nothing. Example: Amount =
    ''' 2.5, AmountSpecified = True, Units = "L", and QuantityTypeSpecified left False write Amount
    ''' and Units but no QuantityType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class HazardousCommodityQuantityDetail
        
        ''' <summary>
        ''' Decimal amount that stays out of the XML unless amountFieldSpecified is True.
        ''' </summary>
        Private amountField As Decimal
        
        Private amountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Units are free text with no link to the amount, so nothing here converts or checks them.
        ''' </summary>
        Private unitsField As String
        
        ''' <summary>
        ''' Enum gated by quantityTypeFieldSpecified.
        ''' </summary>
        Private quantityTypeField As HazardousCommodityQuantityType
        
        Private quantityTypeFieldSpecified As Boolean
        
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Amount alone is not enough; this flag must also be True for the value to be
        ''' sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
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
        
        Public Property QuantityType() As HazardousCommodityQuantityType
            Get
                Return Me.quantityTypeField
            End Get
            Set
                Me.quantityTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gates QuantityType separately from AmountSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantityTypeSpecified() As Boolean
            Get
                Return Me.quantityTypeFieldSpecified
            End Get
            Set
                Me.quantityTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a single quantity for one inner receptacle. It exists so each receptacle is its own
    ''' element carrying a Quantity child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class HazardousCommodityInnerReceptacleDetail
        
        ''' <summary>
        ''' May be the same instance as another receptacle's or the commodity's Quantity if the
        ''' caller assigns it that way; nothing here copies it.
        ''' </summary>
        Private quantityField As HazardousCommodityQuantityDetail
        
        Public Property Quantity() As HazardousCommodityQuantityDetail
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Per-commodity label-text choice plus customer-supplied text. The enum needs its Specified
    ''' flag, and the text is written whenever it is not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class HazardousCommodityOptionDetail
        
        ''' <summary>
        ''' Enum gated by labelTextOptionFieldSpecified.
        ''' </summary>
        Private labelTextOptionField As HazardousCommodityLabelTextOptionType
        
        Private labelTextOptionFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written whenever it is not Nothing, whether or not LabelTextOption is set; this class
        ''' does not link the two.
        ''' </summary>
        Private customerSuppliedLabelTextField As String
        
        Public Property LabelTextOption() As HazardousCommodityLabelTextOptionType
            Get
                Return Me.labelTextOptionField
            End Get
            Set
                Me.labelTextOptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for LabelTextOption to appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelTextOptionSpecified() As Boolean
            Get
                Return Me.labelTextOptionFieldSpecified
            End Get
            Set
                Me.labelTextOptionFieldSpecified = value
            End Set
        End Property
        
        Public Property CustomerSuppliedLabelText() As String
            Get
                Return Me.customerSuppliedLabelTextField
            End Get
            Set
                Me.customerSuppliedLabelTextField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Radionuclide data for one commodity: name text, an activity object, an excepted-packaging
    ''' reportable-quantity flag, a physical-form enum and chemical-form text. The Boolean and the
    ''' enum carry Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class RadionuclideDetail
        
        ''' <summary>
        ''' Free text name; not validated here.
        ''' </summary>
        Private radionuclideField As String
        
        ''' <summary>
        ''' Reference-typed activity holding its own value and unit flags, so presence at this level
        ''' is simply Nothing or not.
        ''' </summary>
        Private activityField As RadionuclideActivity
        
        ''' <summary>
        ''' Three outcomes together with its flag: True, False, or omitted.
        ''' </summary>
        Private exceptedPackagingIsReportableQuantityField As Boolean
        
        Private exceptedPackagingIsReportableQuantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum gated by physicalFormFieldSpecified.
        ''' </summary>
        Private physicalFormField As PhysicalFormType
        
        Private physicalFormFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text; Nothing omits it.
        ''' </summary>
        Private chemicalFormField As String
        
        Public Property Radionuclide() As String
            Get
                Return Me.radionuclideField
            End Get
            Set
                Me.radionuclideField = value
            End Set
        End Property
        
        Public Property Activity() As RadionuclideActivity
            Get
                Return Me.activityField
            End Get
            Set
                Me.activityField = value
            End Set
        End Property
        
        Public Property ExceptedPackagingIsReportableQuantity() As Boolean
            Get
                Return Me.exceptedPackagingIsReportableQuantityField
            End Get
            Set
                Me.exceptedPackagingIsReportableQuantityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for ExceptedPackagingIsReportableQuantity to be written, including when the
        ''' value is False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExceptedPackagingIsReportableQuantitySpecified() As Boolean
            Get
                Return Me.exceptedPackagingIsReportableQuantityFieldSpecified
            End Get
            Set
                Me.exceptedPackagingIsReportableQuantityFieldSpecified = value
            End Set
        End Property
        
        Public Property PhysicalForm() As PhysicalFormType
            Get
                Return Me.physicalFormField
            End Get
            Set
                Me.physicalFormField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gates PhysicalForm; without it the enum's stored value is ignored on output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PhysicalFormSpecified() As Boolean
            Get
                Return Me.physicalFormFieldSpecified
            End Get
            Set
                Me.physicalFormFieldSpecified = value
            End Set
        End Property
        
        Public Property ChemicalForm() As String
            Get
                Return Me.chemicalFormField
            End Get
            Set
                Me.chemicalFormField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Activity amount and its unit for a radionuclide. Each is gated separately, so setting
    ''' ValueSpecified without UnitOfMeasureSpecified writes a number with no unit element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class RadionuclideActivity
        
        ''' <summary>
        ''' Decimal activity value, written only when valueFieldSpecified is True.
        ''' </summary>
        Private valueField As Decimal
        
        Private valueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum gated by unitOfMeasureFieldSpecified.
        ''' </summary>
        Private unitOfMeasureField As RadioactivityUnitOfMeasure
        
        Private unitOfMeasureFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Set block's value is the accessor's implicit parameter, not this property, so the
        ''' assignment stores the incoming value.
        ''' </summary>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False by default, so an assigned Value is not sent until this is set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set
                Me.valueFieldSpecified = value
            End Set
        End Property
        
        Public Property UnitOfMeasure() As RadioactivityUnitOfMeasure
            Get
                Return Me.unitOfMeasureField
            End Get
            Set
                Me.unitOfMeasureField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of ValueSpecified; both must be True to send a value with its unit.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UnitOfMeasureSpecified() As Boolean
            Get
                Return Me.unitOfMeasureFieldSpecified
            End Get
            Set
                Me.unitOfMeasureFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Net explosive content for a commodity: a classification enum and a decimal amount, each with
    ''' a Specified flag, plus free-text units.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class NetExplosiveDetail
        
        ''' <summary>
        ''' Enum gated by typeFieldSpecified.
        ''' </summary>
        Private typeField As NetExplosiveClassificationType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Decimal gated by amountFieldSpecified; Units below has no link to it in code.
        ''' </summary>
        Private amountField As Decimal
        
        Private amountFieldSpecified As Boolean
        
        Private unitsField As String
        
        ''' <summary>
        ''' Brackets escape the Visual Basic keyword Type so the property can use that name. The XML
        ''' element is still named Type, and the paired TypeSpecified needs no brackets.
        ''' </summary>
        Public Property [Type]() As NetExplosiveClassificationType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with [Type] through the name pattern. Renaming either property would make the enum
        ''' be written every time.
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
        
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for Amount to be written, even when Amount is non-zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text written whenever it is not Nothing, even if Amount is omitted.
        ''' </summary>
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
    ''' Count and units for the declaration's packaging. Count holds a schema nonNegativeInteger as
    ''' text, and both members are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class HazardousCommodityPackagingDetail
        
        ''' <summary>
        ''' Text such as "4", not a number type, so callers parse it before doing arithmetic.
        ''' </summary>
        Private countField As String
        
        Private unitsField As String
        
        ''' <summary>
        ''' XmlSerializer maps nonNegativeInteger onto String; this class performs no numeric check
        ''' on the value.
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
    ''' Signatory of the dangerous-goods declaration: contact name, title and place, all free text
    ''' omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class DangerousGoodsSignatory
        
        Private contactNameField As String
        
        Private titleField As String
        
        Private placeField As String
        
        Public Property ContactName() As String
            Get
                Return Me.contactNameField
            End Get
            Set
                Me.contactNameField = value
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
        
        Public Property Place() As String
            Get
                Return Me.placeField
            End Get
            Set
                Me.placeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Radioactivity readings for the declaration: transport index, surface reading and criticality
    ''' safety index, each a decimal with its own Specified flag, plus package dimensions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class RadioactivityDetail
        
        ''' <summary>
        ''' Setting 0 with TransportIndexSpecified True writes an explicit 0, while the flag False
        ''' omits it; the flag, not the number, decides.
        ''' </summary>
        Private transportIndexField As Decimal
        
        Private transportIndexFieldSpecified As Boolean
        
        ''' <summary>
        ''' Decimal gated by surfaceReadingFieldSpecified.
        ''' </summary>
        Private surfaceReadingField As Decimal
        
        Private surfaceReadingFieldSpecified As Boolean
        
        ''' <summary>
        ''' Decimal gated by criticalitySafetyIndexFieldSpecified.
        ''' </summary>
        Private criticalitySafetyIndexField As Decimal
        
        Private criticalitySafetyIndexFieldSpecified As Boolean
        
        ''' <summary>
        ''' Uses the same Dimensions type as RequestedPackageLineItem.Dimensions. Assigning one
        ''' instance to both shares it.
        ''' </summary>
        Private dimensionsField As Dimensions
        
        Public Property TransportIndex() As Decimal
            Get
                Return Me.transportIndexField
            End Get
            Set
                Me.transportIndexField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Starts False, so TransportIndex is not written until this is set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransportIndexSpecified() As Boolean
            Get
                Return Me.transportIndexFieldSpecified
            End Get
            Set
                Me.transportIndexFieldSpecified = value
            End Set
        End Property
        
        Public Property SurfaceReading() As Decimal
            Get
                Return Me.surfaceReadingField
            End Get
            Set
                Me.surfaceReadingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gates SurfaceReading on its own, apart from the other two readings.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SurfaceReadingSpecified() As Boolean
            Get
                Return Me.surfaceReadingFieldSpecified
            End Get
            Set
                Me.surfaceReadingFieldSpecified = value
            End Set
        End Property
        
        Public Property CriticalitySafetyIndex() As Decimal
            Get
                Return Me.criticalitySafetyIndexField
            End Get
            Set
                Me.criticalitySafetyIndexField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gates CriticalitySafetyIndex; any mix of the three readings can be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CriticalitySafetyIndexSpecified() As Boolean
            Get
                Return Me.criticalitySafetyIndexFieldSpecified
            End Get
            Set
                Me.criticalitySafetyIndexFieldSpecified = value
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
    End Class
    
    ''' <summary>
    ''' One package in a shipment request. This is the top of the containment chain here: its
    ''' SpecialServicesRequested leads to the dangerous-goods declaration and signature options.
    ''' Only PhysicalPackaging carries a Specified flag. The numeric identifiers are text, and
    ''' everything else is a reference or an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class RequestedPackageLineItem
        
        ''' <summary>
        ''' Text holding a schema positiveInteger, so the smallest valid value is "1". This class
        ''' does not enforce that.
        ''' </summary>
        Private sequenceNumberField As String
        
        ''' <summary>
        ''' nonNegativeInteger text, so "0" is allowed here though not for SequenceNumber.
        ''' </summary>
        Private groupNumberField As String
        
        ''' <summary>
        ''' nonNegativeInteger text. It sits next to GroupNumber, but nothing in this class keeps
        ''' the two consistent.
        ''' </summary>
        Private groupPackageCountField As String
        
        Private variableHandlingChargeDetailField As VariableHandlingChargeDetail
        
        ''' <summary>
        ''' Money, Weight and Dimensions are reference types, so each is omitted when left Nothing.
        ''' </summary>
        Private insuredValueField As Money
        
        Private weightField As Weight
        
        Private dimensionsField As Dimensions
        
        ''' <summary>
        ''' Enum gated by physicalPackagingFieldSpecified.
        ''' </summary>
        Private physicalPackagingField As PhysicalPackagingType
        
        Private physicalPackagingFieldSpecified As Boolean
        
        Private itemDescriptionField As String
        
        ''' <summary>
        ''' Separate text from ItemDescription; setting one does not fill the other.
        ''' </summary>
        Private itemDescriptionForClearanceField As String
        
        ''' <summary>
        ''' Flattened array written as repeated CustomerReferences elements.
        ''' </summary>
        Private customerReferencesField() As CustomerReference
        
        ''' <summary>
        ''' Entry point to the per-package special services, including the dangerous-goods
        ''' declaration. Nothing here omits all of them.
        ''' </summary>
        Private specialServicesRequestedField As PackageSpecialServicesRequested
        
        ''' <summary>
        ''' Flattened array written as repeated ContentRecords elements in array order.
        ''' </summary>
        Private contentRecordsField() As ContentRecord
        
        ''' <summary>
        ''' XmlSerializer maps positiveInteger onto String; the text is written as given.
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
        ''' nonNegativeInteger held as text, as elsewhere in this file.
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
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupPackageCount() As String
            Get
                Return Me.groupPackageCountField
            End Get
            Set
                Me.groupPackageCountField = value
            End Set
        End Property
        
        Public Property VariableHandlingChargeDetail() As VariableHandlingChargeDetail
            Get
                Return Me.variableHandlingChargeDetailField
            End Get
            Set
                Me.variableHandlingChargeDetailField = value
            End Set
        End Property
        
        Public Property InsuredValue() As Money
            Get
                Return Me.insuredValueField
            End Get
            Set
                Me.insuredValueField = value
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
        
        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property
        
        Public Property PhysicalPackaging() As PhysicalPackagingType
            Get
                Return Me.physicalPackagingField
            End Get
            Set
                Me.physicalPackagingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for PhysicalPackaging to appear; it is the only such flag on this class.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PhysicalPackagingSpecified() As Boolean
            Get
                Return Me.physicalPackagingFieldSpecified
            End Get
            Set
                Me.physicalPackagingFieldSpecified = value
            End Set
        End Property
        
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
            End Set
        End Property
        
        Public Property ItemDescriptionForClearance() As String
            Get
                Return Me.itemDescriptionForClearanceField
            End Get
            Set
                Me.itemDescriptionForClearanceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array, so edits through it change this line item.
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
        
        Public Property SpecialServicesRequested() As PackageSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set
                Me.specialServicesRequestedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ContentRecords")>  _
        Public Property ContentRecords() As ContentRecord()
            Get
                Return Me.contentRecordsField
            End Get
            Set
                Me.contentRecordsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Per-package special services. The SpecialServiceTypes array lists which services are asked
    ''' for, and the detail objects hold their data. Nothing in this class ties the two together. A
    ''' DangerousGoodsDetail set without a matching entry in SpecialServiceTypes, or the reverse, is
    ''' sent exactly as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class PackageSpecialServicesRequested
        
        ''' <summary>
        ''' Array of service enums written as repeated SpecialServiceTypes elements; duplicates are
        ''' not removed here.
        ''' </summary>
        Private specialServiceTypesField() As PackageSpecialServiceType
        
        Private codDetailField As CodDetail
        
        ''' <summary>
        ''' The link from a package to its dangerous-goods declaration and everything nested under
        ''' it.
        ''' </summary>
        Private dangerousGoodsDetailField As DangerousGoodsDetail
        
        ''' <summary>
        ''' Uses the same Weight type as the line item's own Weight. They are separate members, and
        ''' this one is omitted when Nothing.
        ''' </summary>
        Private dryIceWeightField As Weight
        
        Private signatureOptionDetailField As SignatureOptionDetail
        
        Private priorityAlertDetailField As PriorityAlertDetail
        
        Private alcoholDetailField As AlcoholDetail
        
        ''' <summary>
        ''' Flattened array: for example, two requested services give two sibling
        ''' SpecialServiceTypes elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As PackageSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set
                Me.specialServiceTypesField = value
            End Set
        End Property
        
        Public Property CodDetail() As CodDetail
            Get
                Return Me.codDetailField
            End Get
            Set
                Me.codDetailField = value
            End Set
        End Property
        
        Public Property DangerousGoodsDetail() As DangerousGoodsDetail
            Get
                Return Me.dangerousGoodsDetailField
            End Get
            Set
                Me.dangerousGoodsDetailField = value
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
        
        Public Property SignatureOptionDetail() As SignatureOptionDetail
            Get
                Return Me.signatureOptionDetailField
            End Get
            Set
                Me.signatureOptionDetailField = value
            End Set
        End Property
        
        Public Property PriorityAlertDetail() As PriorityAlertDetail
            Get
                Return Me.priorityAlertDetailField
            End Get
            Set
                Me.priorityAlertDetailField = value
            End Set
        End Property
        
        Public Property AlcoholDetail() As AlcoholDetail
            Get
                Return Me.alcoholDetailField
            End Get
            Set
                Me.alcoholDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Signature option for a package. OptionType has no Specified companion, so when a
    ''' SignatureOptionDetail is present its OptionType element is always written, even if it was
    ''' never assigned. In that case it carries the enum's zero member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class SignatureOptionDetail
        
        ''' <summary>
        ''' Enum without a presence flag; see the note on the class about it always being written.
        ''' </summary>
        Private optionTypeField As SignatureOptionType
        
        ''' <summary>
        ''' Free text; Nothing omits it while OptionType is still written.
        ''' </summary>
        Private signatureReleaseNumberField As String
        
        ''' <summary>
        ''' Assigning this has no gate: whatever value the field holds goes into the XML whenever
        ''' the parent object is serialized.
        ''' </summary>
        Public Property OptionType() As SignatureOptionType
            Get
                Return Me.optionTypeField
            End Get
            Set
                Me.optionTypeField = value
            End Set
        End Property
        
        Public Property SignatureReleaseNumber() As String
            Get
                Return Me.signatureReleaseNumberField
            End Get
            Set
                Me.signatureReleaseNumberField = value
            End Set
        End Property
    End Class
    
End Namespace
