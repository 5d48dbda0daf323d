' Holds the data of a shipping-document request and of custom label content, in a form
' XmlSerializer turns into and reads back from XML elements in the namespace given on each type.
' ShippingDocumentSpecification is the root: it lists the requested document kinds and holds one
' detail object per kind. Most detail objects carry a ShippingDocumentFormat, which in turn holds
' dispositions, a LinearMeasure page offset, options and localization. Nothing here runs logic;
' every property only stores and returns its backing field. Optional value-type members share one
' rule: each has an XmlIgnore'd Specified flag, and the serializer writes the member only while
' that flag is true and sets it to true when it reads the element.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace GenerateAWBNo

    ''' <summary>
    ''' One text box on a custom label: where it sits, the format text with the data fields it draws
    ''' on, and the font. Serializable lets field-based formatters copy an instance, Specified flags
    ''' included, and XmlType places every element of this class in the namespace shown, which a
    ''' receiver matching on namespace depends on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class CustomLabelTextBoxEntry

        ''' <summary>
        ''' The two corners and the single Position are stored independently; nothing here makes
        ''' them exclusive, so each one that is not Nothing is written as its own element.
        ''' </summary>
        Private topLeftCornerField As CustomLabelPosition

        Private bottomRightCornerField As CustomLabelPosition

        Private positionField As CustomLabelPosition

        ''' <summary>
        ''' Kept as plain text and never parsed here; its meaning depends on the entries in
        ''' DataFields that sit next to it.
        ''' </summary>
        Private formatField As String

        ''' <summary>
        ''' Nothing and a zero-length array serialize the same way, with no DataFields element at
        ''' all, so a reader cannot tell them apart after a round trip.
        ''' </summary>
        Private dataFieldsField() As String

        Private thermalFontIdField As String

        Private fontNameField As String

        ''' <summary>
        ''' Kept as text rather than a number because the XML type is positiveInteger; see the note
        ''' on FontSize.
        ''' </summary>
        Private fontSizeField As String

        ''' <summary>
        ''' An enum field starts at its zero value, which cannot be told from a value chosen on
        ''' purpose, so rotationFieldSpecified records whether it was set.
        ''' </summary>
        Private rotationField As RotationType

        Private rotationFieldSpecified As Boolean

        Public Property TopLeftCorner() As CustomLabelPosition
            Get
                Return Me.topLeftCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.topLeftCornerField = value
            End Set
        End Property

        Public Property BottomRightCorner() As CustomLabelPosition
            Get
                Return Me.bottomRightCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.bottomRightCornerField = value
            End Set
        End Property

        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As String)
                Me.formatField = value
            End Set
        End Property

        ''' <summary>
        ''' With XmlElement on an array the entries become repeated sibling elements with no
        ''' wrapper, so a value of {"A", "B"} is written as two DataFields elements one after the
        ''' other. On reading, all such siblings are gathered into a new array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")> _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value As String())
                Me.dataFieldsField = value
            End Set
        End Property

        Public Property ThermalFontId() As String
            Get
                Return Me.thermalFontIdField
            End Get
            Set(ByVal value As String)
                Me.thermalFontIdField = value
            End Set
        End Property

        Public Property FontName() As String
            Get
                Return Me.fontNameField
            End Get
            Set(ByVal value As String)
                Me.fontNameField = value
            End Set
        End Property

        ''' <summary>
        ''' The DataType maps the value to the XML positiveInteger type while it stays a String in
        ''' code, and the setter stores any text without checking it, so a value such as "0" or
        ''' "abc" is accepted here. Keeping it in range is up to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")> _
        Public Property FontSize() As String
            Get
                Return Me.fontSizeField
            End Get
            Set(ByVal value As String)
                Me.fontSizeField = value
            End Set
        End Property

        ''' <summary>
        ''' Written only when RotationSpecified is True. Setting Rotation alone leaves the flag
        ''' False, so the value is silently dropped from the XML.
        ''' </summary>
        Public Property Rotation() As RotationType
            Get
                Return Me.rotationField
            End Get
            Set(ByVal value As RotationType)
                Me.rotationField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds it by the name
        ''' Rotation plus "Specified" and uses it to decide whether Rotation is written, so renaming
        ''' either property breaks that link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property RotationSpecified() As Boolean
            Get
                Return Me.rotationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rotationFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One barcode on a custom label: its position, the format text and data fields it encodes, bar
    ''' sizes and the symbology.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class CustomLabelBarcodeEntry

        Private positionField As CustomLabelPosition

        Private formatField As String

        Private dataFieldsField() As String

        ''' <summary>
        ''' BarHeight and ThinBarWidth are Integer, so 0 is a real value; only their Specified flags
        ''' say whether they were supplied.
        ''' </summary>
        Private barHeightField As Integer

        Private barHeightFieldSpecified As Boolean

        Private thinBarWidthField As Integer

        Private thinBarWidthFieldSpecified As Boolean

        ''' <summary>
        ''' Unlike the other value members this one has no Specified partner, so the serializer
        ''' always writes it, even when it was never assigned and still holds the enum's zero value.
        ''' </summary>
        Private barcodeSymbologyField As BarcodeSymbologyType

        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As String)
                Me.formatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("DataFields")> _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value As String())
                Me.dataFieldsField = value
            End Set
        End Property

        ''' <summary>
        ''' Emitted only while BarHeightSpecified is True. For example, BarHeight = 40 with the flag
        ''' left False produces no BarHeight element.
        ''' </summary>
        Public Property BarHeight() As Integer
            Get
                Return Me.barHeightField
            End Get
            Set(ByVal value As Integer)
                Me.barHeightField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property BarHeightSpecified() As Boolean
            Get
                Return Me.barHeightFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.barHeightFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same rule as BarHeight, with ThinBarWidthSpecified as its flag.
        ''' </summary>
        Public Property ThinBarWidth() As Integer
            Get
                Return Me.thinBarWidthField
            End Get
            Set(ByVal value As Integer)
                Me.thinBarWidthField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ThinBarWidthSpecified() As Boolean
            Get
                Return Me.thinBarWidthFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.thinBarWidthFieldSpecified = value
            End Set
        End Property

        Public Property BarcodeSymbology() As BarcodeSymbologyType
            Get
                Return Me.barcodeSymbologyField
            End Get
            Set(ByVal value As BarcodeSymbologyType)
                Me.barcodeSymbologyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One reference entry for a configurable label: a zone number, a header and either a data
    ''' field name or a literal value. All four members are strings, so each is left out of the XML
    ''' while it is Nothing and needs no Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class ConfigurableLabelReferenceEntry

        Private zoneNumberField As String

        Private headerField As String

        Private dataFieldField As String

        Private literalValueField As String

        ''' <summary>
        ''' Typed as positiveInteger in XML but held as a String, with no check in the setter; "3"
        ''' is written as the element text 3 unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")> _
        Public Property ZoneNumber() As String
            Get
                Return Me.zoneNumberField
            End Get
            Set(ByVal value As String)
                Me.zoneNumberField = value
            End Set
        End Property

        Public Property Header() As String
            Get
                Return Me.headerField
            End Get
            Set(ByVal value As String)
                Me.headerField = value
            End Set
        End Property

        ''' <summary>
        ''' DataField and LiteralValue are separate members, and nothing here makes them exclusive;
        ''' if both are set, both are written.
        ''' </summary>
        Public Property DataField() As String
            Get
                Return Me.dataFieldField
            End Get
            Set(ByVal value As String)
                Me.dataFieldField = value
            End Set
        End Property

        Public Property LiteralValue() As String
            Get
                Return Me.literalValueField
            End Get
            Set(ByVal value As String)
                Me.literalValueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a regulatory label type with the generation options asked for on that label.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class RegulatoryLabelContentDetail

        ''' <summary>
        ''' The type enum is optional through typeFieldSpecified; without it an unset field would
        ''' always be sent as the enum's zero value.
        ''' </summary>
        Private typeField As RegulatoryLabelType

        Private typeFieldSpecified As Boolean

        Private generationOptionsField() As CustomerSpecifiedLabelGenerationOptionType

        Public Property Type() As RegulatoryLabelType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As RegulatoryLabelType)
                Me.typeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Each option becomes its own GenerationOptions element with no wrapper, in array order; a
        ''' Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GenerationOptions")> _
        Public Property GenerationOptions() As CustomerSpecifiedLabelGenerationOptionType()
            Get
                Return Me.generationOptionsField
            End Get
            Set(ByVal value As CustomerSpecifiedLabelGenerationOptionType())
                Me.generationOptionsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Asks for extra labels of one type and how many.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class AdditionalLabelsDetail

        ''' <summary>
        ''' No Specified partner here, so Type is always written, holding the enum's zero value if
        ''' never assigned.
        ''' </summary>
        Private typeField As AdditionalLabelsType

        Private countField As String

        Public Property Type() As AdditionalLabelsType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As AdditionalLabelsType)
                Me.typeField = value
            End Set
        End Property

        ''' <summary>
        ''' Count is text mapped to nonNegativeInteger, so "0" fits the XML type; the setter does no
        ''' check, and a Nothing count leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set(ByVal value As String)
                Me.countField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root of the document request. ShippingDocumentTypes names which documents are wanted, and
    ''' each detail property carries the settings for one kind; nothing in this class ties the list
    ''' to the details, so a detail that is set but not listed, or listed but not set, is still sent
    ''' as it is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class ShippingDocumentSpecification

        ''' <summary>
        ''' Every detail member is a reference, so any member left as Nothing is simply missing from
        ''' the XML; no Specified flags are needed in this class.
        ''' </summary>
        Private shippingDocumentTypesField() As RequestedShippingDocumentType

        Private certificateOfOriginField As CertificateOfOriginDetail

        Private commercialInvoiceDetailField As CommercialInvoiceDetail

        ''' <summary>
        ''' Package-level and shipment-level custom documents use the same CustomDocumentDetail type
        ''' and differ only by the element name each array is written under.
        ''' </summary>
        Private customPackageDocumentDetailField() As CustomDocumentDetail

        Private customShipmentDocumentDetailField() As CustomDocumentDetail

        Private exportDeclarationDetailField As ExportDeclarationDetail

        Private generalAgencyAgreementDetailField As GeneralAgencyAgreementDetail

        Private naftaCertificateOfOriginDetailField As NaftaCertificateOfOriginDetail

        Private op900DetailField As Op900Detail

        Private dangerousGoodsShippersDeclarationDetailField As DangerousGoodsShippersDeclarationDetail

        Private freightAddressLabelDetailField As FreightAddressLabelDetail

        Private returnInstructionsDetailField As ReturnInstructionsDetail

        ''' <summary>
        ''' Repeated ShippingDocumentTypes siblings, one per requested kind, in array order;
        ''' duplicates in the array are written as duplicates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ShippingDocumentTypes")> _
        Public Property ShippingDocumentTypes() As RequestedShippingDocumentType()
            Get
                Return Me.shippingDocumentTypesField
            End Get
            Set(ByVal value As RequestedShippingDocumentType())
                Me.shippingDocumentTypesField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name comes from the property name, CertificateOfOrigin here, not from the
        ''' type name, so renaming the property changes the XML a receiver sees.
        ''' </summary>
        Public Property CertificateOfOrigin() As CertificateOfOriginDetail
            Get
                Return Me.certificateOfOriginField
            End Get
            Set(ByVal value As CertificateOfOriginDetail)
                Me.certificateOfOriginField = value
            End Set
        End Property

        Public Property CommercialInvoiceDetail() As CommercialInvoiceDetail
            Get
                Return Me.commercialInvoiceDetailField
            End Get
            Set(ByVal value As CommercialInvoiceDetail)
                Me.commercialInvoiceDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' Each entry becomes a CustomPackageDocumentDetail element; the element name given in the
        ''' attribute is what separates these from the shipment-level entries below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomPackageDocumentDetail")> _
        Public Property CustomPackageDocumentDetail() As CustomDocumentDetail()
            Get
                Return Me.customPackageDocumentDetailField
            End Get
            Set(ByVal value As CustomDocumentDetail())
                Me.customPackageDocumentDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' Same element type as CustomPackageDocumentDetail, written under the name
        ''' CustomShipmentDocumentDetail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomShipmentDocumentDetail")> _
        Public Property CustomShipmentDocumentDetail() As CustomDocumentDetail()
            Get
                Return Me.customShipmentDocumentDetailField
            End Get
            Set(ByVal value As CustomDocumentDetail())
                Me.customShipmentDocumentDetailField = value
            End Set
        End Property

        Public Property ExportDeclarationDetail() As ExportDeclarationDetail
            Get
                Return Me.exportDeclarationDetailField
            End Get
            Set(ByVal value As ExportDeclarationDetail)
                Me.exportDeclarationDetailField = value
            End Set
        End Property

        Public Property GeneralAgencyAgreementDetail() As GeneralAgencyAgreementDetail
            Get
                Return Me.generalAgencyAgreementDetailField
            End Get
            Set(ByVal value As GeneralAgencyAgreementDetail)
                Me.generalAgencyAgreementDetailField = value
            End Set
        End Property

        Public Property NaftaCertificateOfOriginDetail() As NaftaCertificateOfOriginDetail
            Get
                Return Me.naftaCertificateOfOriginDetailField
            End Get
            Set(ByVal value As NaftaCertificateOfOriginDetail)
                Me.naftaCertificateOfOriginDetailField = value
            End Set
        End Property

        Public Property Op900Detail() As Op900Detail
            Get
                Return Me.op900DetailField
            End Get
            Set(ByVal value As Op900Detail)
                Me.op900DetailField = value
            End Set
        End Property

        Public Property DangerousGoodsShippersDeclarationDetail() As DangerousGoodsShippersDeclarationDetail
            Get
                Return Me.dangerousGoodsShippersDeclarationDetailField
            End Get
            Set(ByVal value As DangerousGoodsShippersDeclarationDetail)
                Me.dangerousGoodsShippersDeclarationDetailField = value
            End Set
        End Property

        Public Property FreightAddressLabelDetail() As FreightAddressLabelDetail
            Get
                Return Me.freightAddressLabelDetailField
            End Get
            Set(ByVal value As FreightAddressLabelDetail)
                Me.freightAddressLabelDetailField = value
            End Set
        End Property

        Public Property ReturnInstructionsDetail() As ReturnInstructionsDetail
            Get
                Return Me.returnInstructionsDetailField
            End Get
            Set(ByVal value As ReturnInstructionsDetail)
                Me.returnInstructionsDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Settings for one document: how it is formatted and which customer images it uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class CertificateOfOriginDetail

        ''' <summary>
        ''' This member is named DocumentFormat, while several sibling detail classes call the same
        ''' kind of member Format; the name decides the XML element, so the two must not be mixed.
        ''' </summary>
        Private documentFormatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.documentFormatField = value
            End Set
        End Property

        ''' <summary>
        ''' Repeated CustomerImageUsages siblings with no wrapper element; Nothing writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Output settings shared by every document detail type in this namespace: where copies go,
    ''' page offset, image and stock type, options, localization and an identifier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class ShippingDocumentFormat

        ''' <summary>
        ''' Each disposition is written as its own Dispositions element, without a wrapper, in
        ''' contrast to OptionsRequested below.
        ''' </summary>
        Private dispositionsField() As ShippingDocumentDispositionDetail

        Private topOfPageOffsetField As LinearMeasure

        Private imageTypeField As ShippingDocumentImageType

        Private imageTypeFieldSpecified As Boolean

        Private stockTypeField As ShippingDocumentStockType

        Private stockTypeFieldSpecified As Boolean

        ''' <summary>
        ''' A Boolean that is False and one that was never set look the same, so
        ''' provideInstructionsFieldSpecified decides whether the element is sent at all.
        ''' </summary>
        Private provideInstructionsField As Boolean

        Private provideInstructionsFieldSpecified As Boolean

        ''' <summary>
        ''' Unlike the other arrays in this file, this one is written inside a wrapper element; see
        ''' the attribute on OptionsRequested.
        ''' </summary>
        Private optionsRequestedField() As DocumentFormatOptionType

        Private localizationField As Localization

        Private customDocumentIdentifierField As String

        ''' <summary>
        ''' {d1, d2} becomes two adjacent Dispositions elements, and on reading each such element
        ''' adds one entry to a new array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Dispositions")> _
        Public Property Dispositions() As ShippingDocumentDispositionDetail()
            Get
                Return Me.dispositionsField
            End Get
            Set(ByVal value As ShippingDocumentDispositionDetail())
                Me.dispositionsField = value
            End Set
        End Property

        ''' <summary>
        ''' Only the reference is stored; a LinearMeasure whose own Specified flags are both False
        ''' still writes an empty TopOfPageOffset element, because the object itself is not Nothing.
        ''' </summary>
        Public Property TopOfPageOffset() As LinearMeasure
            Get
                Return Me.topOfPageOffsetField
            End Get
            Set(ByVal value As LinearMeasure)
                Me.topOfPageOffsetField = value
            End Set
        End Property

        ''' <summary>
        ''' ImageType and StockType are enums and follow the Specified rule: set the matching flag
        ''' to True, or the value is not sent.
        ''' </summary>
        Public Property ImageType() As ShippingDocumentImageType
            Get
                Return Me.imageTypeField
            End Get
            Set(ByVal value As ShippingDocumentImageType)
                Me.imageTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.imageTypeFieldSpecified = value
            End Set
        End Property

        Public Property StockType() As ShippingDocumentStockType
            Get
                Return Me.stockTypeField
            End Get
            Set(ByVal value As ShippingDocumentStockType)
                Me.stockTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property StockTypeSpecified() As Boolean
            Get
                Return Me.stockTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.stockTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Set ProvideInstructionsSpecified to True as well; with only this property set, even a
        ''' value of True is left out of the XML.
        ''' </summary>
        Public Property ProvideInstructions() As Boolean
            Get
                Return Me.provideInstructionsField
            End Get
            Set(ByVal value As Boolean)
                Me.provideInstructionsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ProvideInstructionsSpecified() As Boolean
            Get
                Return Me.provideInstructionsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.provideInstructionsFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem wraps the array: two options are written as one OptionsRequested element
        ''' holding two Options children. Nothing leaves the wrapper out, while a zero-length array
        ''' writes an empty OptionsRequested element. IsNullable False means no entry is written
        ''' with an xsi:nil marker.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)> _
        Public Property OptionsRequested() As DocumentFormatOptionType()
            Get
                Return Me.optionsRequestedField
            End Get
            Set(ByVal value As DocumentFormatOptionType())
                Me.optionsRequestedField = value
            End Set
        End Property

        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set(ByVal value As Localization)
                Me.localizationField = value
            End Set
        End Property

        ''' <summary>
        ''' A free-text identifier stored as given; nothing here checks that it is unique or that it
        ''' matches the identifier held by a CustomDocumentDetail.
        ''' </summary>
        Public Property CustomDocumentIdentifier() As String
            Get
                Return Me.customDocumentIdentifierField
            End Get
            Set(ByVal value As String)
                Me.customDocumentIdentifierField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A length made of a decimal value and its units, each of which is optional on its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class LinearMeasure

        ''' <summary>
        ''' Decimal defaults to 0, so valueFieldSpecified is what tells a real zero apart from no
        ''' value.
        ''' </summary>
        Private valueField As Decimal

        Private valueFieldSpecified As Boolean

        Private unitsField As LinearUnits

        Private unitsFieldSpecified As Boolean

        ''' <summary>
        ''' With Value = 1.5 and ValueSpecified True, the element is written with the text 1.5; with
        ''' the flag False nothing is written, whatever Value holds.
        ''' </summary>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As Decimal)
                Me.valueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valueFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Units can be sent without Value and the other way round; nothing here requires the two
        ''' to be set together.
        ''' </summary>
        Public Property Units() As LinearUnits
            Get
                Return Me.unitsField
            End Get
            Set(ByVal value As LinearUnits)
                Me.unitsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.unitsFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One use of a customer image: which kind of use it is and which image it refers to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class CustomerImageUsage

        ''' <summary>
        ''' Both members carry Specified flags, so an entry with neither flag set serializes as an
        ''' empty element.
        ''' </summary>
        Private typeField As CustomerImageUsageType

        Private typeFieldSpecified As Boolean

        Private idField As ImageId

        Private idFieldSpecified As Boolean

        Public Property Type() As CustomerImageUsageType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As CustomerImageUsageType)
                Me.typeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Written only while IdSpecified is True; assigning Id does not set that flag.
        ''' </summary>
        Public Property Id() As ImageId
            Get
                Return Me.idField
            End Get
            Set(ByVal value As ImageId)
                Me.idField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IdSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.idFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Settings for the commercial invoice. Here the format member is named Format, so it is
    ''' written as a Format element, not DocumentFormat.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class CommercialInvoiceDetail

        Private formatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        ''' <summary>
        ''' Repeated CustomerImageUsages siblings, as in the other detail classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One custom document, used both for package-level and for shipment-level entries in
    ''' ShippingDocumentSpecification. It holds the format, the label orientation and rotation, the
    ''' identifiers, doc tab content and the custom label content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class CustomDocumentDetail

        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' Orientation and rotation are enums that are optional through their Specified flags;
        ''' leaving a flag False sends no element, so the receiver applies whatever it does for a
        ''' missing value.
        ''' </summary>
        Private labelPrintingOrientationField As LabelPrintingOrientationType

        Private labelPrintingOrientationFieldSpecified As Boolean

        Private labelRotationField As LabelRotationType

        Private labelRotationFieldSpecified As Boolean

        ''' <summary>
        ''' SpecificationId and CustomDocumentIdentifier are independent strings; each is written
        ''' only when not Nothing.
        ''' </summary>
        Private specificationIdField As String

        Private customDocumentIdentifierField As String

        Private docTabContentField As DocTabContent

        Private customContentField As CustomLabelDetail

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        Public Property LabelPrintingOrientation() As LabelPrintingOrientationType
            Get
                Return Me.labelPrintingOrientationField
            End Get
            Set(ByVal value As LabelPrintingOrientationType)
                Me.labelPrintingOrientationField = value
            End Set
        End Property

        ''' <summary>
        ''' Like every Specified flag here, this one is read by the serializer by name and is never
        ''' written as an element itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property LabelPrintingOrientationSpecified() As Boolean
            Get
                Return Me.labelPrintingOrientationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.labelPrintingOrientationFieldSpecified = value
            End Set
        End Property

        Public Property LabelRotation() As LabelRotationType
            Get
                Return Me.labelRotationField
            End Get
            Set(ByVal value As LabelRotationType)
                Me.labelRotationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property LabelRotationSpecified() As Boolean
            Get
                Return Me.labelRotationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.labelRotationFieldSpecified = value
            End Set
        End Property

        Public Property SpecificationId() As String
            Get
                Return Me.specificationIdField
            End Get
            Set(ByVal value As String)
                Me.specificationIdField = value
            End Set
        End Property

        Public Property CustomDocumentIdentifier() As String
            Get
                Return Me.customDocumentIdentifierField
            End Get
            Set(ByVal value As String)
                Me.customDocumentIdentifierField = value
            End Set
        End Property

        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set(ByVal value As DocTabContent)
                Me.docTabContentField = value
            End Set
        End Property

        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set(ByVal value As CustomLabelDetail)
                Me.customContentField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Settings for the export declaration: a DocumentFormat element and image usages, the same
    ''' shape as CertificateOfOriginDetail but a distinct XML type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class ExportDeclarationDetail

        Private documentFormatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.documentFormatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds only the format for the general agency agreement; with Format left as Nothing the
    ''' element is written empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class GeneralAgencyAgreementDetail

        Private formatField As ShippingDocumentFormat

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Settings for the Nafta certificate of origin: format, blanket period, importer and producer
    ''' specification, signer, producers and image usages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class NaftaCertificateOfOriginDetail

        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' The blanket period is a reference, left out of the XML when Nothing.
        ''' </summary>
        Private blanketPeriodField As DateRange

        ''' <summary>
        ''' Both specification enums have Specified flags; each must be set to True for its value to
        ''' reach the XML.
        ''' </summary>
        Private importerSpecificationField As NaftaImporterSpecificationType

        Private importerSpecificationFieldSpecified As Boolean

        Private signatureContactField As Contact

        Private producerSpecificationField As NaftaProducerSpecificationType

        Private producerSpecificationFieldSpecified As Boolean

        ''' <summary>
        ''' Each producer becomes its own Producers element; the array order is kept, and duplicate
        ''' entries are written twice.
        ''' </summary>
        Private producersField() As NaftaProducer

        Private customerImageUsagesField() As CustomerImageUsage

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        Public Property BlanketPeriod() As DateRange
            Get
                Return Me.blanketPeriodField
            End Get
            Set(ByVal value As DateRange)
                Me.blanketPeriodField = value
            End Set
        End Property

        Public Property ImporterSpecification() As NaftaImporterSpecificationType
            Get
                Return Me.importerSpecificationField
            End Get
            Set(ByVal value As NaftaImporterSpecificationType)
                Me.importerSpecificationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ImporterSpecificationSpecified() As Boolean
            Get
                Return Me.importerSpecificationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.importerSpecificationFieldSpecified = value
            End Set
        End Property

        Public Property SignatureContact() As Contact
            Get
                Return Me.signatureContactField
            End Get
            Set(ByVal value As Contact)
                Me.signatureContactField = value
            End Set
        End Property

        Public Property ProducerSpecification() As NaftaProducerSpecificationType
            Get
                Return Me.producerSpecificationField
            End Get
            Set(ByVal value As NaftaProducerSpecificationType)
                Me.producerSpecificationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ProducerSpecificationSpecified() As Boolean
            Get
                Return Me.producerSpecificationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.producerSpecificationFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing or an empty array writes no Producers elements, and on reading, missing elements
        ''' leave the array as Nothing rather than empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Producers")> _
        Public Property Producers() As NaftaProducer()
            Get
                Return Me.producersField
            End Get
            Set(ByVal value As NaftaProducer())
                Me.producersField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One producer entry: a text Id paired with the party it identifies. Nothing here checks that
    ''' Ids are unique across the Producers array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class NaftaProducer

        Private idField As String

        Private producerField As Party

        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set(ByVal value As String)
                Me.idField = value
            End Set
        End Property

        Public Property Producer() As Party
            Get
                Return Me.producerField
            End Get
            Set(ByVal value As Party)
                Me.producerField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Settings for the Op900 document: format, an optional customer reference kind, image usages
    ''' and a signature name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class Op900Detail

        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' The reference kind is an enum, sent only when referenceFieldSpecified is True.
        ''' </summary>
        Private referenceField As CustomerReferenceType

        Private referenceFieldSpecified As Boolean

        Private customerImageUsagesField() As CustomerImageUsage

        ''' <summary>
        ''' Stored as given; it is left out of the XML only when Nothing, so an empty string is
        ''' still written as an empty element.
        ''' </summary>
        Private signatureNameField As String

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        Public Property Reference() As CustomerReferenceType
            Get
                Return Me.referenceField
            End Get
            Set(ByVal value As CustomerReferenceType)
                Me.referenceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ReferenceSpecified() As Boolean
            Get
                Return Me.referenceFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.referenceFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property

        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set(ByVal value As String)
                Me.signatureNameField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Settings for the dangerous goods shipper's declaration: a Format element and image usages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class DangerousGoodsShippersDeclarationDetail

        Private formatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Settings for freight address labels: format, number of copies, starting quadrant, doc tab
    ''' content and custom content with its vertical position.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class FreightAddressLabelDetail

        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' Copies is text mapped to nonNegativeInteger and not checked by the setter; "2" is
        ''' written as 2, and Nothing leaves the element out.
        ''' </summary>
        Private copiesField As String

        ''' <summary>
        ''' The starting position and the custom content position are enums, each gated by its own
        ''' Specified flag.
        ''' </summary>
        Private startingPositionField As PageQuadrantType

        Private startingPositionFieldSpecified As Boolean

        Private docTabContentField As DocTabContent

        Private customContentPositionField As RelativeVerticalPositionType

        Private customContentPositionFieldSpecified As Boolean

        Private customContentField As CustomLabelDetail

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property Copies() As String
            Get
                Return Me.copiesField
            End Get
            Set(ByVal value As String)
                Me.copiesField = value
            End Set
        End Property

        Public Property StartingPosition() As PageQuadrantType
            Get
                Return Me.startingPositionField
            End Get
            Set(ByVal value As PageQuadrantType)
                Me.startingPositionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property StartingPositionSpecified() As Boolean
            Get
                Return Me.startingPositionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.startingPositionFieldSpecified = value
            End Set
        End Property

        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set(ByVal value As DocTabContent)
                Me.docTabContentField = value
            End Set
        End Property

        ''' <summary>
        ''' Gives the vertical position of CustomContent; the two are set separately, and nothing
        ''' requires one when the other is present.
        ''' </summary>
        Public Property CustomContentPosition() As RelativeVerticalPositionType
            Get
                Return Me.customContentPositionField
            End Get
            Set(ByVal value As RelativeVerticalPositionType)
                Me.customContentPositionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CustomContentPositionSpecified() As Boolean
            Get
                Return Me.customContentPositionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.customContentPositionFieldSpecified = value
            End Set
        End Property

        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set(ByVal value As CustomLabelDetail)
                Me.customContentField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Settings for return instructions: a format plus free text, each omitted from the XML when
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class ReturnInstructionsDetail

        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' The text is not trimmed or length-checked here; what is stored is what gets serialized.
        ''' </summary>
        Private customTextField As String

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        Public Property CustomText() As String
            Get
                Return Me.customTextField
            End Get
            Set(ByVal value As String)
                Me.customTextField = value
            End Set
        End Property
    End Class

End Namespace
