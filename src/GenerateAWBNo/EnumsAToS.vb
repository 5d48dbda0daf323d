Namespace GenerateAWBNo

    ''' <summary>
    ''' The ship v17 enums that the generated classes declare. Each member is written by its name in
    ''' the ship v17 namespace. Where TrackAWBNo holds a twin of the same name, the members are the
    ''' twin's; the others hold the members that FedxAWBGeneration names, or one member of the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum AccessorRoleType
        
        ''' <summary>
        ''' GeneratedCodeAttribute marks each enum here as tool output and SerializableAttribute
        ''' allows runtime serialization. No member has an explicit value, so values count from 0 in
        ''' declaration order, and the value-0 member is what an unassigned field of the type holds.
        ''' SHIPMENT_COMPLETOR is the sole member, value 0.
        ''' </summary>
        SHIPMENT_COMPLETOR
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum AdditionalLabelsType
        
        ''' <summary>
        ''' BROKER, value 0, shares its name with EMailNotificationRecipientType.BROKER, but the two
        ''' enums are unrelated types, so code must qualify the name with its type.
        ''' </summary>
        BROKER
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum AlcoholRecipientType
        
        ''' <summary>
        ''' Single member, so XmlSerializer can read only CONSUMER into this type; any other text in
        ''' a reply makes deserialization throw.
        ''' </summary>
        CONSUMER
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum AssociatedShipmentType
        
        ''' <summary>
        ''' COD_RETURN has value 0 and is therefore also the value of an unassigned field of this
        ''' type.
        ''' </summary>
        COD_RETURN
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum B13AFilingOptionType
        
        ''' <summary>
        ''' Only FEDEX_TO_STAMP is named; casting any other integer to this type gives a value
        ''' XmlSerializer refuses to write.
        ''' </summary>
        FEDEX_TO_STAMP
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum BarcodeSymbologyType
        
        ''' <summary>
        ''' CODE128B goes to XML exactly as spelled, digits included, because no XmlEnumAttribute
        ''' renames it.
        ''' </summary>
        CODE128B
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum BinaryBarcodeType
        
        ''' <summary>
        ''' COMMON_2D keeps its underscore; SecondaryBarcodeType has a member of the same name,
        ''' which is a different value of a different type.
        ''' </summary>
        COMMON_2D
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum BrokerType
        
        ''' <summary>
        ''' EXPORT, value 0; members appended after it keep this value, while one inserted before it
        ''' would shift it.
        ''' </summary>
        EXPORT
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CarrierCodeType
        
        ''' <summary>
        ''' Six members, valued in declaration order: FDXC 0, FDXE 1, FDXG 2, FXCC 3, FXFR 4, FXSP
        ''' 5; an unassigned field of this type therefore holds FDXC.
        ''' </summary>
        FDXC
        
        FDXE
        
        FDXG
        
        FXCC
        
        FXFR
        
        ''' <summary>
        ''' FXSP is the last member, 5; reordering these lines changes every numeric value but not
        ''' the XML text, which uses names.
        ''' </summary>
        FXSP
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ChargeBasisLevelType
        
        ''' <summary>
        ''' CURRENT_PACKAGE is the only member and the value-0 default of the type.
        ''' </summary>
        CURRENT_PACKAGE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ClearanceBrokerageType
        
        ''' <summary>
        ''' XmlSerializer matches enum text case-sensitively, so reply text must spell
        ''' BROKER_INCLUSIVE exactly to be read.
        ''' </summary>
        BROKER_INCLUSIVE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CodAddTransportationChargeBasisType
        
        ''' <summary>
        ''' Only COD_SURCHARGE can be sent or read for this type.
        ''' </summary>
        COD_SURCHARGE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CodAdjustmentType
        
        ''' <summary>
        ''' CHARGES_ADDED is value 0, the default; no other adjustment kind can be represented by
        ''' this type.
        ''' </summary>
        CHARGES_ADDED
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CodCollectionType
        
        ''' <summary>
        ''' Two members: CASH 0 and GUARANTEED_FUNDS 1, so a field of this type left unset holds
        ''' CASH.
        ''' </summary>
        CASH
        
        GUARANTEED_FUNDS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CodReturnReferenceIndicatorType
        
        ''' <summary>
        ''' INVOICE is the only named reference indicator; any reply text other than INVOICE fails
        ''' to deserialize into this type.
        ''' </summary>
        INVOICE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomerImageUsageType
        
        ''' <summary>
        ''' Sole member LETTER_HEAD, value 0.
        ''' </summary>
        LETTER_HEAD
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomerReferenceType
        
        ''' <summary>
        ''' CUSTOMER_REFERENCE, value 0, is the only reference kind this type can carry.
        ''' </summary>
        CUSTOMER_REFERENCE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomerSpecifiedLabelGenerationOptionType
        
        ''' <summary>
        ''' Sole member; its full long name is the exact text XmlSerializer writes and expects.
        ''' </summary>
        CONTENT_ON_SHIPPING_LABEL_ONLY
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomLabelCoordinateUnits
        
        ''' <summary>
        ''' MILS is the only coordinate unit named, so a field of this type can hold no other named
        ''' unit.
        ''' </summary>
        MILS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomsDeclarationStatementType
        
        ''' <summary>
        ''' Only NAFTA_LOW_VALUE is defined; it is also the default, value 0.
        ''' </summary>
        NAFTA_LOW_VALUE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomsOptionType
        
        ''' <summary>
        ''' Six members in alphabetical order: COURTESY_RETURN_LABEL 0, EXHIBITION_TRADE_SHOW 1,
        ''' FAULTY_ITEM 2, FOLLOWING_REPAIR 3, FOR_REPAIR 4, ITEM_FOR_LOAN 5.
        ''' </summary>
        COURTESY_RETURN_LABEL
        
        EXHIBITION_TRADE_SHOW
        
        FAULTY_ITEM
        
        FOLLOWING_REPAIR
        
        FOR_REPAIR
        
        ''' <summary>
        ''' ITEM_FOR_LOAN, value 5, closes the list; the values mean nothing beyond position, since
        ''' XML uses the names.
        ''' </summary>
        ITEM_FOR_LOAN
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomsRoleType
        
        ''' <summary>
        ''' EXPORTER, value 0, is the only role this type names.
        ''' </summary>
        EXPORTER
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DangerousGoodsAccessibilityType
        
        ''' <summary>
        ''' ACCESSIBLE is the only member and so the value-0 default.
        ''' </summary>
        ACCESSIBLE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DangerousGoodsPackingOptionType
        
        ''' <summary>
        ''' OVERPACK is the only named packing option; other integers cast in cannot be serialized.
        ''' </summary>
        OVERPACK
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DayOfWeekType
        
        ''' <summary>
        ''' MON is value 0; this type is distinct from System.DayOfWeek, whose Monday is 1, so
        ''' casting that Monday here gives an unnamed value, not MON.
        ''' </summary>
        MON
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DeletionControlType
        
        ''' <summary>
        ''' DELETE_ALL_PACKAGES, value 0, sole member.
        ''' </summary>
        DELETE_ALL_PACKAGES
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DestinationControlStatementType
        
        ''' <summary>
        ''' Sole member DEPARTMENT_OF_COMMERCE, value 0.
        ''' </summary>
        DEPARTMENT_OF_COMMERCE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DocTabContentType
        
        ''' <summary>
        ''' STANDARD, value 0; the only doc-tab content kind this type can hold.
        ''' </summary>
        STANDARD
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DocTabZoneJustificationType
        
        ''' <summary>
        ''' LEFT, value 0; RotationType also has a LEFT, a separate value of a separate type, so
        ''' each use must name its enum.
        ''' </summary>
        LEFT
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DocumentFormatOptionType
        
        ''' <summary>
        ''' SUPPRESS_ADDITIONAL_LANGUAGES, value 0, is the only format option.
        ''' </summary>
        SUPPRESS_ADDITIONAL_LANGUAGES
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DropoffType
        
        ''' <summary>
        ''' REGULAR_PICKUP is the only dropoff kind, and the value an unassigned field of this type
        ''' holds.
        ''' </summary>
        REGULAR_PICKUP
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EdtRequestType
        
        ''' <summary>
        ''' ALL is both the sole member and, being value 0, the default.
        ''' </summary>
        ALL
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EdtTaxType
        
        ''' <summary>
        ''' ADDITIONAL_TAXES, value 0, sole member.
        ''' </summary>
        ADDITIONAL_TAXES
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EMailNotificationAggregationType
        
        ''' <summary>
        ''' PER_PACKAGE, value 0, sole aggregation kind.
        ''' </summary>
        PER_PACKAGE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EMailNotificationRecipientType
        
        ''' <summary>
        ''' Four members, alphabetical: BROKER 0, OTHER 1, RECIPIENT 2, SHIPPER 3; an unassigned
        ''' field of this type holds BROKER.
        ''' </summary>
        BROKER
        
        OTHER
        
        RECIPIENT
        
        ''' <summary>
        ''' SHIPPER is 3 here but FreightShipmentRoleType.SHIPPER is 0, so converting between the
        ''' two by number changes the member, while converting by name keeps it.
        ''' </summary>
        SHIPPER
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FedExLocationType
        
        ''' <summary>
        ''' Ten members, alphabetical, numbered 0 for FEDEX_AUTHORIZED_SHIP_CENTER through 9 for
        ''' FEDEX_SMART_POST_HUB.
        ''' </summary>
        FEDEX_AUTHORIZED_SHIP_CENTER
        
        FEDEX_EXPRESS_STATION
        
        FEDEX_FACILITY
        
        FEDEX_FREIGHT_SERVICE_CENTER
        
        ''' <summary>
        ''' FEDEX_GROUND_TERMINAL is value 4: AUTHORIZED_SHIP_CENTER 0, EXPRESS_STATION 1, FACILITY
        ''' 2, FREIGHT_SERVICE_CENTER 3.
        ''' </summary>
        FEDEX_GROUND_TERMINAL
        
        FEDEX_HOME_DELIVERY_STATION
        
        FEDEX_OFFICE
        
        FEDEX_SELF_SERVICE_LOCATION
        
        FEDEX_SHIPSITE
        
        FEDEX_SMART_POST_HUB
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightClassType
        
        ''' <summary>
        ''' CLASS_050 is the sole member, value 0; the digits are part of the name and its XML text,
        ''' not its numeric value.
        ''' </summary>
        CLASS_050
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightOnValueType
        
        ''' <summary>
        ''' CARRIER_RISK, value 0, the only member.
        ''' </summary>
        CARRIER_RISK
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightShipmentRoleType
        
        ''' <summary>
        ''' SHIPPER is 0 here, unlike EMailNotificationRecipientType.SHIPPER, which is 3.
        ''' </summary>
        SHIPPER
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum GroundDeliveryEligibilityType
        
        ''' <summary>
        ''' SATURDAY_DELIVERY, value 0, is the only eligibility kind.
        ''' </summary>
        SATURDAY_DELIVERY
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityAttributeType
        
        ''' <summary>
        ''' Sole member; the long name is sent unchanged, underscores included.
        ''' </summary>
        NOT_SUBJECT_TO_EMERGENCY_RESPONSE_INFORMATION
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityDescriptionProcessingOptionType
        
        ''' <summary>
        ''' INCLUDE_SPECIAL_PROVISIONS, value 0, sole member.
        ''' </summary>
        INCLUDE_SPECIAL_PROVISIONS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityLabelTextOptionType
        
        ''' <summary>
        ''' APPEND, value 0, is the only label-text option.
        ''' </summary>
        APPEND
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityOptionType
        
        ''' <summary>
        ''' HAZARDOUS_MATERIALS, sole member and value-0 default.
        ''' </summary>
        HAZARDOUS_MATERIALS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityPackingGroupType
        
        ''' <summary>
        ''' Sole member I, value 0.
        ''' </summary>
        I
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityQuantityType
        
        ''' <summary>
        ''' NET is the only quantity kind, value 0.
        ''' </summary>
        NET
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityRegulationType
        
        ''' <summary>
        ''' IATA, value 0, sole member.
        ''' </summary>
        IATA
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousContainerPackingType
        
        ''' <summary>
        ''' ALL_PACKED_IN_ONE, value 0, sole member.
        ''' </summary>
        ALL_PACKED_IN_ONE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ImageId
        
        ''' <summary>
        ''' IMAGE_1 is value 0, not 1: the digit belongs to the name only.
        ''' </summary>
        IMAGE_1
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum InternationalDocumentContentType
        
        ''' <summary>
        ''' NON_DOCUMENTS, value 0, is the only content kind named.
        ''' </summary>
        NON_DOCUMENTS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LabelFormatType
        
        ''' <summary>
        ''' COMMON2D here has no underscore, unlike BinaryBarcodeType.COMMON_2D and
        ''' SecondaryBarcodeType.COMMON_2D; the XML text follows each spelling exactly.
        ''' </summary>
        COMMON2D
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LabelMaskableDataType
        
        ''' <summary>
        ''' CUSTOMS_VALUE, value 0, sole maskable data kind.
        ''' </summary>
        CUSTOMS_VALUE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LabelOrderType
        
        ''' <summary>
        ''' SHIPPING_LABEL_FIRST, value 0, sole member.
        ''' </summary>
        SHIPPING_LABEL_FIRST
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LabelPrintingOrientationType
        
        ''' <summary>
        ''' TOP_EDGE_OF_TEXT_FIRST, value 0, the only orientation.
        ''' </summary>
        TOP_EDGE_OF_TEXT_FIRST
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LabelRotationType
        
        ''' <summary>
        ''' NONE is a named member with value 0, not an absence of value; XmlSerializer writes the
        ''' text NONE for it.
        ''' </summary>
        NONE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LabelStockType
        
        ''' <summary>
        ''' Sole member, value 0; the digits in its name are part of the XML text.
        ''' </summary>
        STOCK_4X675_LEADING_DOC_TAB
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LiabilityCoverageType
        
        ''' <summary>
        ''' USED, value 0, sole coverage kind.
        ''' </summary>
        USED
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LinearUnits
        
        ''' <summary>
        ''' Two members: CM 0 and IN 1, so an unassigned field of this type holds CM.
        ''' </summary>
        CM
        
        ''' <summary>
        ''' The brackets escape the VB keyword In; the member's name, and its XML text, is IN
        ''' without brackets.
        ''' </summary>
        [IN]
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum MinimumChargeType
        
        ''' <summary>
        ''' CUSTOMER, value 0, sole member.
        ''' </summary>
        CUSTOMER
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum NaftaImporterSpecificationType
        
        ''' <summary>
        ''' UNKNOWN is an ordinary named member with value 0, not a fallback for unreadable text.
        ''' </summary>
        UNKNOWN
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum NaftaNetCostMethodCode
        
        ''' <summary>
        ''' NC 0 and NO 1; NO is a plain identifier in VB and needs no brackets.
        ''' </summary>
        NC
        
        NO
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum NaftaPreferenceCriterionCode
        
        ''' <summary>
        ''' Six members A through F, valued 0 through 5 in order, so D is 3.
        ''' </summary>
        A
        
        B
        
        C
        
        D
        
        E
        
        F
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum NaftaProducerDeterminationCode
        
        ''' <summary>
        ''' NO_1 0, NO_2 1, NO_3 2, YES 3: each NO_n is one below its digit.
        ''' </summary>
        NO_1
        
        NO_2
        
        NO_3
        
        YES
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum NaftaProducerSpecificationType
        
        ''' <summary>
        ''' AVAILABLE_UPON_REQUEST, value 0, sole member.
        ''' </summary>
        AVAILABLE_UPON_REQUEST
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum NetExplosiveClassificationType
        
        ''' <summary>
        ''' NET_EXPLOSIVE_WEIGHT, value 0, sole member.
        ''' </summary>
        NET_EXPLOSIVE_WEIGHT
    End Enum
    
    ''' <summary>
    ''' Five members in alphabetical order: ERROR 0, FAILURE 1, NOTE 2, SUCCESS 3, WARNING 4. The
    ''' numbers follow the alphabet, not seriousness, so comparing them with &lt; or &gt; does not
    ''' rank severity; tests must name members. An unassigned field of this type holds ERROR.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum NotificationSeverityType
        
        ''' <summary>
        ''' The brackets escape the VB keyword Error; the name, and the XML text, is ERROR.
        ''' </summary>
        [ERROR]
        
        FAILURE
        
        NOTE
        
        SUCCESS
        
        WARNING
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum OversizeClassType
        
        ''' <summary>
        ''' OVERSIZE_1 is value 0; the digit is only part of the name.
        ''' </summary>
        OVERSIZE_1
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PackageSpecialServiceType
        
        ''' <summary>
        ''' SIGNATURE_OPTION, value 0, is the only package special service named.
        ''' </summary>
        SIGNATURE_OPTION
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PackagingType
        
        ''' <summary>
        ''' Eleven members, alphabetical by text, so digits sort before letters: FEDEX_10KG_BOX 0,
        ''' FEDEX_25KG_BOX 1, FEDEX_BOX 2, up to YOUR_PACKAGING 10.
        ''' </summary>
        FEDEX_10KG_BOX
        
        FEDEX_25KG_BOX
        
        FEDEX_BOX
        
        FEDEX_ENVELOPE
        
        FEDEX_EXTRA_LARGE_BOX
        
        FEDEX_LARGE_BOX
        
        FEDEX_MEDIUM_BOX
        
        FEDEX_PAK
        
        FEDEX_SMALL_BOX
        
        FEDEX_TUBE
        
        ''' <summary>
        ''' YOUR_PACKAGING, value 10, is last; an unassigned field of this type holds
        ''' FEDEX_10KG_BOX, not this member.
        ''' </summary>
        YOUR_PACKAGING
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PageQuadrantType
        
        ''' <summary>
        ''' TOP_LEFT, value 0, sole quadrant.
        ''' </summary>
        TOP_LEFT
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PaymentType
        
        ''' <summary>
        ''' SENDER is the only payment type, value 0.
        ''' </summary>
        SENDER
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PhysicalFormType
        
        ''' <summary>
        ''' GAS, value 0, sole physical form.
        ''' </summary>
        GAS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PhysicalPackagingType
        
        ''' <summary>
        ''' BOX, value 0; this type is separate from PackagingType, which has no BOX but has
        ''' FEDEX_BOX.
        ''' </summary>
        BOX
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PickupRequestSourceType
        
        ''' <summary>
        ''' AUTOMATION, value 0, sole source kind.
        ''' </summary>
        AUTOMATION
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PickupRequestType
        
        ''' <summary>
        ''' FUTURE_DAY, value 0, sole pickup kind.
        ''' </summary>
        FUTURE_DAY
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PriorityAlertEnhancementType
        
        ''' <summary>
        ''' PRIORITY_ALERT_PLUS, value 0, sole enhancement.
        ''' </summary>
        PRIORITY_ALERT_PLUS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PurposeOfShipmentType
        
        ''' <summary>
        ''' SOLD, value 0, the only shipment purpose named.
        ''' </summary>
        SOLD
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RadioactiveContainerClassType
        
        ''' <summary>
        ''' EXCEPTED_PACKAGE, value 0, sole container class.
        ''' </summary>
        EXCEPTED_PACKAGE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RadioactiveLabelType
        
        WHITE_I
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RadioactivityUnitOfMeasure
        
        ''' <summary>
        ''' Sole member BQ, value 0.
        ''' </summary>
        BQ
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RateDiscountType
        
        ''' <summary>
        ''' BONUS, value 0; RebateType also has a BONUS, a separate type's value.
        ''' </summary>
        BONUS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RatedWeightMethod
        
        ''' <summary>
        ''' ACTUAL, value 0, sole method.
        ''' </summary>
        ACTUAL
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RateElementBasisType
        
        ''' <summary>
        ''' BASE_CHARGE, value 0, sole basis.
        ''' </summary>
        BASE_CHARGE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RateRequestType
        
        ''' <summary>
        ''' LIST is a plain enum member here, value 0, with no tie to any collection type.
        ''' </summary>
        LIST
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RateTypeBasisType
        
        ''' <summary>
        ''' ACCOUNT, value 0, sole basis.
        ''' </summary>
        ACCOUNT
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RebateType
        
        ''' <summary>
        ''' BONUS has the same name and number as RateDiscountType.BONUS, yet the compiler and
        ''' XmlSerializer keep the two types apart.
        ''' </summary>
        BONUS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RecipientCustomsIdType
        
        ''' <summary>
        ''' COMPANY, value 0, sole id type.
        ''' </summary>
        COMPANY
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RegulatoryControlType
        
        ''' <summary>
        ''' EU_CIRCULATION, value 0, sole control.
        ''' </summary>
        EU_CIRCULATION
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RegulatoryLabelType
        
        ''' <summary>
        ''' ALCOHOL_SHIPMENT_LABEL, value 0, sole label type.
        ''' </summary>
        ALCOHOL_SHIPMENT_LABEL
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RelativeVerticalPositionType
        
        ''' <summary>
        ''' ABOVE, value 0, sole position.
        ''' </summary>
        ABOVE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RequestedShippingDocumentType
        
        ''' <summary>
        ''' LABEL, value 0, the only shipping document type this enum can name.
        ''' </summary>
        LABEL
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ReturnedRateType
        
        ''' <summary>
        ''' PAYOR_ACCOUNT_PACKAGE, value 0, sole rate type.
        ''' </summary>
        PAYOR_ACCOUNT_PACKAGE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ReturnedShippingDocumentType
        
        ''' <summary>
        ''' OUTBOUND_LABEL, value 0, sole returned document type.
        ''' </summary>
        OUTBOUND_LABEL
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RotationType
        
        ''' <summary>
        ''' LEFT, value 0, the same name and number as DocTabZoneJustificationType.LEFT in a
        ''' different type.
        ''' </summary>
        LEFT
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum SecondaryBarcodeType
        
        ''' <summary>
        ''' COMMON_2D, value 0; same spelling as BinaryBarcodeType.COMMON_2D, different type.
        ''' </summary>
        COMMON_2D
    End Enum
    
    ''' <summary>
    ''' Fifty members in alphabetical order, numbered 0 to 49 by position; an unassigned field of
    ''' this type holds EUROPE_FIRST_INTERNATIONAL_PRIORITY. Adding a service anywhere but the end
    ''' renumbers every member after it, though each one's XML text stays the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ServiceType
        
        EUROPE_FIRST_INTERNATIONAL_PRIORITY
        
        FEDEX_1_DAY_FREIGHT
        
        FEDEX_2_DAY
        
        FEDEX_2_DAY_AM
        
        FEDEX_2_DAY_FREIGHT
        
        ''' <summary>
        ''' FEDEX_3_DAY_FREIGHT is 5, while FEDEX_1_DAY_FREIGHT is 1 and FEDEX_2_DAY is 2, so digits
        ''' in these names say nothing about values.
        ''' </summary>
        FEDEX_3_DAY_FREIGHT
        
        FEDEX_CARGO_AIRPORT_TO_AIRPORT
        
        FEDEX_CARGO_FREIGHT_FORWARDING
        
        FEDEX_CARGO_INTERNATIONAL_EXPRESS_FREIGHT
        
        FEDEX_CARGO_INTERNATIONAL_PREMIUM
        
        FEDEX_CARGO_MAIL
        
        FEDEX_CARGO_REGISTERED_MAIL
        
        FEDEX_CARGO_SURFACE_MAIL
        
        FEDEX_CUSTOM_CRITICAL_AIR_EXPEDITE
        
        FEDEX_CUSTOM_CRITICAL_AIR_EXPEDITE_EXCLUSIVE_USE
        
        FEDEX_CUSTOM_CRITICAL_AIR_EXPEDITE_NETWORK
        
        FEDEX_CUSTOM_CRITICAL_CHARTER_AIR
        
        FEDEX_CUSTOM_CRITICAL_POINT_TO_POINT
        
        FEDEX_CUSTOM_CRITICAL_SURFACE_EXPEDITE
        
        FEDEX_CUSTOM_CRITICAL_SURFACE_EXPEDITE_EXCLUSIVE_USE
        
        FEDEX_CUSTOM_CRITICAL_TEMP_ASSURE_AIR
        
        FEDEX_CUSTOM_CRITICAL_TEMP_ASSURE_VALIDATED_AIR
        
        FEDEX_CUSTOM_CRITICAL_WHITE_GLOVE_SERVICES
        
        FEDEX_DISTANCE_DEFERRED
        
        FEDEX_EXPRESS_SAVER
        
        FEDEX_FIRST_FREIGHT
        
        FEDEX_FREIGHT_ECONOMY
        
        FEDEX_FREIGHT_PRIORITY
        
        ''' <summary>
        ''' FEDEX_GROUND is value 28, counting from EUROPE_FIRST_INTERNATIONAL_PRIORITY at 0.
        ''' </summary>
        FEDEX_GROUND
        
        FEDEX_NEXT_DAY_AFTERNOON
        
        FEDEX_NEXT_DAY_EARLY_MORNING
        
        FEDEX_NEXT_DAY_END_OF_DAY
        
        FEDEX_NEXT_DAY_FREIGHT
        
        FEDEX_NEXT_DAY_MID_MORNING
        
        FIRST_OVERNIGHT
        
        GROUND_HOME_DELIVERY
        
        INTERNATIONAL_DISTRIBUTION_FREIGHT
        
        INTERNATIONAL_ECONOMY
        
        INTERNATIONAL_ECONOMY_DISTRIBUTION
        
        INTERNATIONAL_ECONOMY_FREIGHT
        
        INTERNATIONAL_FIRST
        
        ''' <summary>
        ''' INTERNATIONAL_PRIORITY is value 41.
        ''' </summary>
        INTERNATIONAL_PRIORITY
        
        INTERNATIONAL_PRIORITY_DISTRIBUTION
        
        INTERNATIONAL_PRIORITY_FREIGHT
        
        PRIORITY_OVERNIGHT
        
        SAME_DAY
        
        SAME_DAY_CITY
        
        SMART_POST
        
        STANDARD_OVERNIGHT
        
        ''' <summary>
        ''' TRANSBORDER_DISTRIBUTION_CONSOLIDATION, value 49, is the last member.
        ''' </summary>
        TRANSBORDER_DISTRIBUTION_CONSOLIDATION
    End Enum

End Namespace
