' Holds tracking-detail records for the track v10 XML namespace as plain classes that
' XmlSerializer reads and writes, with no logic beyond storing what they are given. Each public
' property wraps one private backing field, and every property not marked XmlIgnore maps to a
' child element of the same name. Date, Decimal and code-typed members come with a Boolean
' ...Specified partner: the serializer checks it to decide whether to write the element, and sets
' it when the element is read. The records nest: Commodity holds Weight, Money, Measure,
' EdtExciseCondition and NaftaCommodityDetail, which holds a DateRange, while TrackChargeDetail
' holds Money and TrackStatusDetail holds TrackStatusAncillaryDetail items. Callers must set a
' value and its flag together before serializing, and check the flag before trusting a value that
' was read back.
Option Strict On
Option Explicit On


Namespace TrackAWBNo
    
    ''' <summary>
    ''' One special-handling entry: a type code, a free-text description and a payment-type code.
    ''' The XmlType attribute binds the content to the track v10 namespace, so elements in any other
    ''' namespace do not map onto this class. DebuggerStepThrough makes the debugger step over these
    ''' accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackSpecialHandling
        
        Private typeField As TrackSpecialHandlingType
        
        ''' <summary>
        ''' Starts False, so a newly constructed instance writes no Type element, even though
        ''' typeField already holds its type's default value.
        ''' </summary>
        Private typeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private paymentTypeField As TrackPaymentType
        
        Private paymentTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written only when TypeSpecified is True. Assigning Type does not touch the flag, so a
        ''' value set here without the flag is dropped from the XML.
        ''' </summary>
        Public Property Type() As TrackSpecialHandlingType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still uses it through the
        ''' Specified naming pattern to decide whether to emit Type, and sets it to True when a Type
        ''' element is read.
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
        ''' A reference type needs no flag: Nothing means no Description element is written, and if
        ''' the element is absent on input the property stays Nothing.
        ''' </summary>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with PaymentTypeSpecified in the same way as Type. For example, setting
        ''' PaymentType while leaving its flag False produces XML with only Type and Description,
        ''' provided their own conditions hold.
        ''' </summary>
        Public Property PaymentType() As TrackPaymentType
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
        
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
    ''' Advance-notification state: an estimated arrival time, a reason, a status code with its
    ''' text, and the time that status was recorded. The three Date and code members each have their
    ''' own flag, so any subset of them can be present independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackAdvanceNotificationDetail
        
        Private estimatedTimeOfArrivalField As Date
        
        ''' <summary>
        ''' When this is False after reading, EstimatedTimeOfArrival holds the Date default
        ''' (midnight of day one, year 1), not an arrival time.
        ''' </summary>
        Private estimatedTimeOfArrivalFieldSpecified As Boolean
        
        Private reasonField As String
        
        Private statusField As TrackAdvanceNotificationStatusType
        
        Private statusFieldSpecified As Boolean
        
        Private statusDescriptionField As String
        
        Private statusTimeField As Date
        
        Private statusTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' There is no DataType override, so both the date and the time of day are written.
        ''' DateRange differs: it keeps only the date.
        ''' </summary>
        Public Property EstimatedTimeOfArrival() As Date
            Get
                Return Me.estimatedTimeOfArrivalField
            End Get
            Set
                Me.estimatedTimeOfArrivalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EstimatedTimeOfArrivalSpecified() As Boolean
            Get
                Return Me.estimatedTimeOfArrivalFieldSpecified
            End Get
            Set
                Me.estimatedTimeOfArrivalFieldSpecified = value
            End Set
        End Property
        
        Public Property Reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status and StatusTime are flagged separately, so a reply can carry a status with no
        ''' time, or a time with no status. Check each flag on its own.
        ''' </summary>
        Public Property Status() As TrackAdvanceNotificationStatusType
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
        ''' StatusDescription and Reason are strings: each is written when it is not Nothing and is
        ''' left Nothing when absent on input.
        ''' </summary>
        Public Property StatusDescription() As String
            Get
                Return Me.statusDescriptionField
            End Get
            Set
                Me.statusDescriptionField = value
            End Set
        End Property
        
        Public Property StatusTime() As Date
            Get
                Return Me.statusTimeField
            End Get
            Set
                Me.statusTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StatusTimeSpecified() As Boolean
            Get
                Return Me.statusTimeFieldSpecified
            End Get
            Set
                Me.statusTimeFieldSpecified = value
            End Set
        End Property
    End Class
    
    
    ''' <summary>
    ''' A customs option: a type code plus an optional description. Only the code needs a flag,
    ''' because Description can simply be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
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
    ''' Return-shipment detail with two flagged codes (movement status and label type) and two
    ''' strings (description and authorization name).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackReturnDetail
        
        Private movementStatusField As TrackReturnMovementStatusType
        
        ''' <summary>
        ''' Both flags start False. After reading a reply that carries only LabelType,
        ''' MovementStatusSpecified stays False and MovementStatus keeps its default value.
        ''' </summary>
        Private movementStatusFieldSpecified As Boolean
        
        Private labelTypeField As TrackReturnLabelType
        
        Private labelTypeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private authorizationNameField As String
        
        Public Property MovementStatus() As TrackReturnMovementStatusType
            Get
                Return Me.movementStatusField
            End Get
            Set
                Me.movementStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MovementStatusSpecified() As Boolean
            Get
                Return Me.movementStatusFieldSpecified
            End Get
            Set
                Me.movementStatusFieldSpecified = value
            End Set
        End Property
        
        Public Property LabelType() As TrackReturnLabelType
            Get
                Return Me.labelTypeField
            End Get
            Set
                Me.labelTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelTypeSpecified() As Boolean
            Get
                Return Me.labelTypeFieldSpecified
            End Get
            Set
                Me.labelTypeFieldSpecified = value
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
        ''' Plain string with no flag; it is written only when it is not Nothing.
        ''' </summary>
        Public Property AuthorizationName() As String
            Get
                Return Me.authorizationNameField
            End Get
            Set
                Me.authorizationNameField = value
            End Set
        End Property
    End Class
    
    
    ''' <summary>
    ''' A period bounded by Begins and Ends, each optional on its own. The class accepts any pair of
    ''' dates, including one where Ends falls before Begins, and writes them as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class DateRange
        
        Private beginsField As Date
        
        Private beginsFieldSpecified As Boolean
        
        Private endsField As Date
        
        Private endsFieldSpecified As Boolean
        
        ''' <summary>
        ''' DataType date writes only the calendar day. A Begins holding a time of 14:30 loses that
        ''' time: only the day is written, and reading it back yields that day at midnight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property Begins() As Date
            Get
                Return Me.beginsField
            End Get
            Set
                Me.beginsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BeginsSpecified() As Boolean
            Get
                Return Me.beginsFieldSpecified
            End Get
            Set
                Me.beginsFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same date-only mapping as Begins, so comparing a deserialized Ends with a full
        ''' timestamp compares against midnight of that day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property Ends() As Date
            Get
                Return Me.endsField
            End Get
            Set
                Me.endsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Ends without setting this flag produces XML that contains Begins only.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EndsSpecified() As Boolean
            Get
                Return Me.endsFieldSpecified
            End Get
            Set
                Me.endsFieldSpecified = value
            End Set
        End Property
    End Class
    
    
    ''' <summary>
    ''' NAFTA data for one commodity: three flagged codes, a producer id string, and a nested
    ''' DateRange for the net cost.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class NaftaCommodityDetail
        
        Private preferenceCriterionField As NaftaPreferenceCriterionCode
        
        ''' <summary>
        ''' Each of the three codes has its own flag. For example, if only
        ''' PreferenceCriterionSpecified is True, the output holds PreferenceCriterion plus
        ''' whichever of ProducerId and NetCostDateRange are not Nothing.
        ''' </summary>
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
        ''' Nothing omits the nested range entirely. A non-Nothing DateRange with both of its flags
        ''' False still writes an empty NetCostDateRange element.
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
    
    
    ''' <summary>
    ''' A category and value pair, both strings; either one may be Nothing and is then left out of
    ''' the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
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
        
        ''' <summary>
        ''' Inside this setter, value names the implicit setter argument. Because VB is
        ''' case-insensitive, that argument shadows the property of the same name, so the assignment
        ''' stores the incoming string rather than re-reading the property.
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
    ''' A quantity with a free-text units string. Commodity.AdditionalMeasures uses it as its
    ''' element type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class Measure
        
        Private quantityField As Decimal
        
        ''' <summary>
        ''' Quantity is a Decimal, so only this flag tells zero from absent. A Quantity of 0 with
        ''' the flag True writes a 0 element; with the flag False, nothing is written.
        ''' </summary>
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
    ''' One commodity line of customs content: identifiers, description, origin, tariff code,
    ''' weight, quantity, prices, excise and export-license data, and optional NAFTA detail. It
    ''' reuses the other classes in this namespace instead of repeating their fields. Each nested
    ''' object is Nothing until assigned, and a Nothing member is left out of the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class Commodity
        
        Private commodityIdField As String
        
        Private nameField As String
        
        Private numberOfPiecesField As String
        
        Private descriptionField As String
        
        Private countryOfManufactureField As String
        
        Private harmonizedCodeField As String
        
        Private weightField As Weight
        
        Private quantityField As Decimal
        
        Private quantityFieldSpecified As Boolean
        
        Private quantityUnitsField As String
        
        ''' <summary>
        ''' Array fields start as Nothing. On output, both Nothing and an empty array produce no
        ''' AdditionalMeasures elements.
        ''' </summary>
        Private additionalMeasuresField() As Measure
        
        Private unitPriceField As Money
        
        Private customsValueField As Money
        
        Private exciseConditionsField() As EdtExciseCondition
        
        Private exportLicenseNumberField As String
        
        Private exportLicenseExpirationDateField As Date
        
        Private exportLicenseExpirationDateFieldSpecified As Boolean
        
        Private cIMarksAndNumbersField As String
        
        Private partNumberField As String
        
        Private naftaDetailField As NaftaCommodityDetail
        
        Public Property CommodityId() As String
            Get
                Return Me.commodityIdField
            End Get
            Set
                Me.commodityIdField = value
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
        
        ''' <summary>
        ''' XML Schema's nonNegativeInteger has no upper bound, so it maps to a String rather than a
        ''' fixed-size integer. Callers parse the text themselves; for example, Integer.Parse on "3"
        ''' gives 3.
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
        
        Public Property HarmonizedCode() As String
            Get
                Return Me.harmonizedCodeField
            End Get
            Set
                Me.harmonizedCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing omits Weight. A non-Nothing Weight whose two flags are both False still produces
        ''' an empty Weight element.
        ''' </summary>
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Quantity, QuantitySpecified and QuantityUnits together give the commodity count and its
        ''' unit name. Only Quantity needs a flag, because QuantityUnits can be Nothing.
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
        
        Public Property QuantityUnits() As String
            Get
                Return Me.quantityUnitsField
            End Get
            Set
                Me.quantityUnitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement without XmlArray writes each Measure as its own AdditionalMeasures sibling
        ''' element, with no wrapper. For example, a two-item array produces two AdditionalMeasures
        ''' elements in a row.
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
        
        ''' <summary>
        ''' UnitPrice and CustomsValue are separate Money objects. Nothing here derives either one
        ''' from the other or from Quantity, so callers keep them consistent.
        ''' </summary>
        Public Property UnitPrice() As Money
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
            End Set
        End Property
        
        Public Property CustomsValue() As Money
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unwrapped layout as AdditionalMeasures: one ExciseConditions element per array
        ''' item, and none when the array is Nothing.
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
        ''' Date-only mapping, as in DateRange: any time of day held in this Date is dropped on
        ''' output.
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
        ''' Leave this False when there is no license expiry. Otherwise the Date default, year 1,
        ''' would be written as the expiry date.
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
    ''' A weight value with a units code, each optional and separately flagged, so the XML can carry
    ''' a number with no unit or a unit with no number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class Weight
        
        Private unitsField As WeightUnits
        
        Private unitsFieldSpecified As Boolean
        
        Private valueField As Decimal
        
        ''' <summary>
        ''' For example, Value 12.5 with ValueSpecified True and UnitsSpecified False writes only
        ''' the Value element.
        ''' </summary>
        Private valueFieldSpecified As Boolean
        
        Public Property Units() As WeightUnits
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
    ''' An amount with a currency string. Currency needs no flag because Nothing omits it, while
    ''' Amount, a Decimal, cannot be Nothing and so has one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class Money
        
        Private currencyField As String
        
        Private amountField As Decimal
        
        Private amountFieldSpecified As Boolean
        
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal holds base-10 amounts exactly, so 0.1 plus 0.2 gives exactly 0.3 here, which a
        ''' Double does not guarantee.
        ''' </summary>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False by default, so a new Money with a Currency but no flag writes the currency alone.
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
    End Class
    
    
    ''' <summary>
    ''' One line of package contents: part number, item number, received quantity and description,
    ''' all held as strings with no flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class ContentRecord
        
        Private partNumberField As String
        
        Private itemNumberField As String
        
        Private receivedQuantityField As String
        
        Private descriptionField As String
        
        Public Property PartNumber() As String
            Get
                Return Me.partNumberField
            End Get
            Set
                Me.partNumberField = value
            End Set
        End Property
        
        Public Property ItemNumber() As String
            Get
                Return Me.itemNumberField
            End Get
            Set
                Me.itemNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unbounded nonNegativeInteger-as-String mapping as Commodity.NumberOfPieces; callers
        ''' convert the text to a number themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property ReceivedQuantity() As String
            Get
                Return Me.receivedQuantityField
            End Get
            Set
                Me.receivedQuantityField = value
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
    ''' A charge line: a flagged type code plus a nested Money that carries both the currency and
    ''' the amount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackChargeDetail
        
        Private typeField As TrackChargeDetailType
        
        Private typeFieldSpecified As Boolean
        
        Private chargeAmountField As Money
        
        Public Property Type() As TrackChargeDetailType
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
        ''' If ChargeAmount is set but its AmountSpecified is False, the charge is written with a
        ''' currency and no amount.
        ''' </summary>
        Public Property ChargeAmount() As Money
            Get
                Return Me.chargeAmountField
            End Get
            Set
                Me.chargeAmountField = value
            End Set
        End Property
    End Class
    
    
    ''' <summary>
    ''' Package dimensions: three non-negative integers held as text, plus one flagged LinearUnits
    ''' value shared by all three.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class Dimensions
        
        Private lengthField As String
        
        Private widthField As String
        
        Private heightField As String
        
        Private unitsField As LinearUnits
        
        Private unitsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Length, Width and Height are independent strings. Nothing here requires all three to be
        ''' set, so a partial set is written as given.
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
        
        Public Property Units() As LinearUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With this flag False, the dimensions are written with no unit element even when Units
        ''' holds a value.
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
    End Class
    
    
    ''' <summary>
    ''' A service type code with a long and a short text form; only the code is flagged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackServiceDescriptionDetail
        
        Private typeField As ServiceType
        
        Private typeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private shortDescriptionField As String
        
        Public Property Type() As ServiceType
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
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property ShortDescription() As String
            Get
                Return Me.shortDescriptionField
            End Get
            Set
                Me.shortDescriptionField = value
            End Set
        End Property
    End Class
    
    
    ''' <summary>
    ''' An additional identifier record: a nested TrackPackageIdentifier, a unique-identifier string
    ''' and a flagged carrier code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackOtherIdentifierDetail
        
        ''' <summary>
        ''' Nothing omits the PackageIdentifier element; otherwise its Type and Value are written
        ''' inside it.
        ''' </summary>
        Private packageIdentifierField As TrackPackageIdentifier
        
        Private trackingNumberUniqueIdentifierField As String
        
        Private carrierCodeField As CarrierCodeType
        
        Private carrierCodeFieldSpecified As Boolean
        
        Public Property PackageIdentifier() As TrackPackageIdentifier
            Get
                Return Me.packageIdentifierField
            End Get
            Set
                Me.packageIdentifierField = value
            End Set
        End Property
        
        Public Property TrackingNumberUniqueIdentifier() As String
            Get
                Return Me.trackingNumberUniqueIdentifierField
            End Get
            Set
                Me.trackingNumberUniqueIdentifierField = value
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
    End Class
    
    
    ''' <summary>
    ''' A typed identifier: a type code and its string value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackPackageIdentifier
        
        Private typeField As TrackIdentifierType
        
        Private valueField As String
        
        ''' <summary>
        ''' Unlike the other Type properties in this namespace, this one has no TypeSpecified
        ''' partner, so no flag controls whether it is written.
        ''' </summary>
        Public Property Type() As TrackIdentifierType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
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
    ''' Status and description, both held as strings, so neither needs a flag. Status here is free
    ''' text, unlike the code-typed Status in TrackAdvanceNotificationDetail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackReconciliation
        
        Private statusField As String
        
        Private descriptionField As String
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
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
    ''' An exception-request record: id, status code and status text as strings, plus a flagged
    ''' creation time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class CustomerExceptionRequestDetail
        
        Private idField As String
        
        Private statusCodeField As String
        
        Private statusDescriptionField As String
        
        ''' <summary>
        ''' No DataType override, so CreateTime keeps its time of day through a write and read,
        ''' unlike the dates in DateRange.
        ''' </summary>
        Private createTimeField As Date
        
        Private createTimeFieldSpecified As Boolean
        
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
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
        
        Public Property CreateTime() As Date
            Get
                Return Me.createTimeField
            End Get
            Set
                Me.createTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreateTimeSpecified() As Boolean
            Get
                Return Me.createTimeFieldSpecified
            End Get
            Set
                Me.createTimeFieldSpecified = value
            End Set
        End Property
    End Class
    
    
    ''' <summary>
    ''' Reason and action codes, each with a description, all held as strings. TrackStatusDetail
    ''' stores an array of these.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackStatusAncillaryDetail
        
        Private reasonField As String
        
        Private reasonDescriptionField As String
        
        Private actionField As String
        
        Private actionDescriptionField As String
        
        Public Property Reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
            End Set
        End Property
        
        Public Property ReasonDescription() As String
            Get
                Return Me.reasonDescriptionField
            End Get
            Set
                Me.reasonDescriptionField = value
            End Set
        End Property
        
        Public Property Action() As String
            Get
                Return Me.actionField
            End Get
            Set
                Me.actionField = value
            End Set
        End Property
        
        Public Property ActionDescription() As String
            Get
                Return Me.actionDescriptionField
            End Get
            Set
                Me.actionDescriptionField = value
            End Set
        End Property
    End Class
    
    
    ''' <summary>
    ''' A status snapshot: when it was created, its code and text, a location as an Address, and any
    ''' number of ancillary reason and action entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackStatusDetail
        
        Private creationTimeField As Date
        
        ''' <summary>
        ''' Only CreationTime is flagged; Code, Description, Location and AncillaryDetails are each
        ''' omitted when Nothing.
        ''' </summary>
        Private creationTimeFieldSpecified As Boolean
        
        Private codeField As String
        
        Private descriptionField As String
        
        Private locationField As Address
        
        Private ancillaryDetailsField() As TrackStatusAncillaryDetail
        
        Public Property CreationTime() As Date
            Get
                Return Me.creationTimeField
            End Get
            Set
                Me.creationTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreationTimeSpecified() As Boolean
            Get
                Return Me.creationTimeFieldSpecified
            End Get
            Set
                Me.creationTimeFieldSpecified = value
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
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Location() As Address
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped, like Commodity.AdditionalMeasures: each entry becomes its own
        ''' AncillaryDetails element directly under this record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AncillaryDetails")>  _
        Public Property AncillaryDetails() As TrackStatusAncillaryDetail()
            Get
                Return Me.ancillaryDetailsField
            End Get
            Set
                Me.ancillaryDetailsField = value
            End Set
        End Property
    End Class
    
    
    ''' <summary>
    ''' A barcode value held as a string, with a flagged type code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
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
        ''' The barcode content is stored as given, and nothing here checks it against Type.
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
    
End Namespace
