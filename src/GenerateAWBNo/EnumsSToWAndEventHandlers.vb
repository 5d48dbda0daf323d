' Declares the fixed value sets that shipment request and reply objects carry when they are
' converted to XML and back, plus the handler signatures for the asynchronous shipment and tag
' operations. Each enum is bound to one XML namespace through XmlTypeAttribute, and XmlSerializer
' reads and writes a member by its name, so member spellings must match the element text exactly.
' No member has an explicit value, so each member's number is its position counted from 0, and
' that is also what a field of the type holds until it is assigned. The five delegates share one
' shape: a sender object and an event-args type named after the finished operation.
Option Strict On
Option Explicit On


Namespace GenerateAWBNo
    
    ''' <summary>
    ''' An unset field of this type holds BROKER_SELECT_OPTION (0). Inserting a member in the middle
    ''' renumbers every later member. That leaves the name-based XML unchanged, but it changes the
    ''' meaning of any stored integer or any data written through the SerializableAttribute path.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ShipmentSpecialServiceType
        
        BROKER_SELECT_OPTION
        
        CALL_BEFORE_DELIVERY
        
        COD
        
        CUSTOM_DELIVERY_WINDOW
        
        DANGEROUS_GOODS
        
        DELIVERY_ON_INVOICE_ACCEPTANCE
        
        DO_NOT_BREAK_DOWN_PALLETS
        
        DO_NOT_STACK_PALLETS
        
        DRY_ICE
        
        EAST_COAST_SPECIAL
        
        ELECTRONIC_TRADE_DOCUMENTS
        
        EMAIL_NOTIFICATION
        
        EXTREME_LENGTH
        
        ''' <summary>
        ''' This member is 13 here, while the same name in SpecialRatingAppliedType is 0. Converting
        ''' between the two enums must therefore go by name, for example through ToString and
        ''' Enum.Parse, and never by casting the number.
        ''' </summary>
        FEDEX_ONE_RATE
        
        FOOD
        
        FREIGHT_GUARANTEE
        
        FREIGHT_TO_COLLECT
        
        FUTURE_DAY_SHIPMENT
        
        HOLD_AT_LOCATION
        
        HOME_DELIVERY_PREMIUM
        
        INSIDE_DELIVERY
        
        INSIDE_PICKUP
        
        INTERNATIONAL_CONTROLLED_EXPORT_SERVICE
        
        INTERNATIONAL_TRAFFIC_IN_ARMS_REGULATIONS
        
        LIFTGATE_DELIVERY
        
        LIFTGATE_PICKUP
        
        LIMITED_ACCESS_DELIVERY
        
        LIMITED_ACCESS_PICKUP
        
        PENDING_SHIPMENT
        
        PHARMACY_DELIVERY
        
        POISON
        
        PROTECTION_FROM_FREEZING
        
        RETURNS_CLEARANCE
        
        RETURN_SHIPMENT
        
        SATURDAY_DELIVERY
        
        SATURDAY_PICKUP
        
        TOP_LOAD
    End Enum
    
    ''' <summary>
    ''' If a reply holds text that matches no member here, XmlSerializer throws
    ''' InvalidOperationException and the whole reply fails to deserialize, so new service values
    ''' need a new member before they can be read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ShippingDocumentDispositionType
        
        CONFIRMED
        
        DEFERRED_RETURNED
        
        DEFERRED_STORED
        
        EMAILED
        
        QUEUED
        
        RETURNED
        
        STORED
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ShippingDocumentEMailGroupingType
        
        BY_RECIPIENT
        
        NONE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ShippingDocumentGroupingType
        
        CONSOLIDATED_BY_DOCUMENT_TYPE
        
        INDIVIDUAL
    End Enum
    
    ''' <summary>
    ''' Members are numbered alphabetically (DOC 0 up to ZPLII 7), so the number carries no grouping
    ''' of image against printer formats, and checks should compare named members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ShippingDocumentImageType
        
        DOC
        
        DPL
        
        EPL2
        
        PDF
        
        PNG
        
        RTF
        
        ''' <summary>
        ''' The brackets only escape the identifier; the name written to and expected in XML is
        ''' still TEXT.
        ''' </summary>
        [TEXT]
        
        ZPLII
    End Enum
    
    ''' <summary>
    ''' An unset field holds OP_900_LG_B (0), so label stock should be set explicitly rather than
    ''' relied on from default construction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ShippingDocumentStockType
        
        OP_900_LG_B
        
        OP_900_LL_B
        
        OP_950
        
        PAPER_4X6
        
        PAPER_4_PER_PAGE_PORTRAIT
        
        PAPER_LETTER
        
        STOCK_4X6
        
        ''' <summary>
        ''' A dot cannot appear in a Visual Basic identifier, so the member name drops it and
        ''' XmlEnumAttribute supplies the real text. XmlSerializer writes and expects the
        ''' attribute's string, not the member name, and the member's value is 7.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("STOCK_4X6.75_LEADING_DOC_TAB")>  _
        STOCK_4X675_LEADING_DOC_TAB
        
        ''' <summary>
        ''' Same mapping as the previous member, with value 8. Any stock name containing characters
        ''' that are illegal in identifiers needs the same attribute, or it will serialize under the
        ''' wrong text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("STOCK_4X6.75_TRAILING_DOC_TAB")>  _
        STOCK_4X675_TRAILING_DOC_TAB
        
        STOCK_4X8
        
        STOCK_4X9_LEADING_DOC_TAB
        
        STOCK_4X9_TRAILING_DOC_TAB
    End Enum
    
    ''' <summary>
    ''' An unset field holds ADULT (0), not SERVICE_DEFAULT (4), so a request that never sets this
    ''' field carries ADULT.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum SignatureOptionType
        
        ADULT
        
        DIRECT
        
        INDIRECT
        
        NO_SIGNATURE_REQUIRED
        
        SERVICE_DEFAULT
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum SmartPostAncillaryEndorsementType
        
        ADDRESS_CORRECTION
        
        CARRIER_LEAVE_IF_NO_RESPONSE
        
        CHANGE_SERVICE
        
        FORWARDING_SERVICE
        
        RETURN_SERVICE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum SmartPostIndiciaType
        
        MEDIA_MAIL
        
        PARCEL_RETURN
        
        PARCEL_SELECT
        
        PRESORTED_BOUND_PRINTED_MATTER
        
        PRESORTED_STANDARD
    End Enum
    
    ''' <summary>
    ''' This is the only member, so it is 0, and every newly created field of this type already
    ''' equals it. A zero value therefore cannot tell an unset field from a chosen one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum SmartPostShipmentProcessingOptionType
        
        GROUND_TRACKING_NUMBER_REQUESTED
    End Enum
    
    ''' <summary>
    ''' FEDEX_ONE_RATE is 0 here but 13 in ShipmentSpecialServiceType, so values from the two enums
    ''' must not be compared as numbers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum SpecialRatingAppliedType
        
        FEDEX_ONE_RATE
        
        FIXED_FUEL_SURCHARGE
        
        IMPORT_PRICING
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum StringBarcodeType
        
        ADDRESS
        
        ASTRA
        
        FEDEX_1D
        
        GROUND
        
        POSTAL
        
        USPS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum SurchargeLevelType
        
        PACKAGE
        
        SHIPMENT
    End Enum
    
    ''' <summary>
    ''' The names overlap with ShipmentSpecialServiceType, but the numbers do not. COD is 6 here and
    ''' 2 there, so mapping a requested service to its surcharge must match by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum SurchargeType
        
        ADDITIONAL_HANDLING
        
        ANCILLARY_FEE
        
        APPOINTMENT_DELIVERY
        
        BROKER_SELECT_OPTION
        
        CANADIAN_DESTINATION
        
        CLEARANCE_ENTRY_FEE
        
        COD
        
        CUT_FLOWERS
        
        DANGEROUS_GOODS
        
        DELIVERY_AREA
        
        DELIVERY_CONFIRMATION
        
        DELIVERY_ON_INVOICE_ACCEPTANCE
        
        DOCUMENTATION_FEE
        
        DRY_ICE
        
        EMAIL_LABEL
        
        EUROPE_FIRST
        
        EXCESS_VALUE
        
        EXHIBITION
        
        EXPORT
        
        EXTRA_SURFACE_HANDLING_CHARGE
        
        EXTREME_LENGTH
        
        FEDEX_INTRACOUNTRY_FEES
        
        FEDEX_TAG
        
        FICE
        
        FLATBED
        
        FREIGHT_GUARANTEE
        
        FREIGHT_ON_VALUE
        
        FREIGHT_TO_COLLECT
        
        FUEL
        
        HOLD_AT_LOCATION
        
        HOME_DELIVERY_APPOINTMENT
        
        HOME_DELIVERY_DATE_CERTAIN
        
        HOME_DELIVERY_EVENING
        
        INSIDE_DELIVERY
        
        INSIDE_PICKUP
        
        INSURED_VALUE
        
        INTERHAWAII
        
        LIFTGATE_DELIVERY
        
        LIFTGATE_PICKUP
        
        LIMITED_ACCESS_DELIVERY
        
        LIMITED_ACCESS_PICKUP
        
        METRO_DELIVERY
        
        METRO_PICKUP
        
        NON_MACHINABLE
        
        OFFSHORE
        
        ON_CALL_PICKUP
        
        OTHER
        
        OUT_OF_DELIVERY_AREA
        
        OUT_OF_PICKUP_AREA
        
        OVERSIZE
        
        OVER_DIMENSION
        
        PIECE_COUNT_VERIFICATION
        
        PRE_DELIVERY_NOTIFICATION
        
        PRIORITY_ALERT
        
        PROTECTION_FROM_FREEZING
        
        REGIONAL_MALL_DELIVERY
        
        REGIONAL_MALL_PICKUP
        
        REROUTE
        
        RESCHEDULE
        
        RESIDENTIAL_DELIVERY
        
        RESIDENTIAL_PICKUP
        
        RETURN_LABEL
        
        SATURDAY_DELIVERY
        
        SATURDAY_PICKUP
        
        SIGNATURE_OPTION
        
        TARP
        
        THIRD_PARTY_CONSIGNEE
        
        TRANSMART_SERVICE_FEE
    End Enum
    
    ''' <summary>
    ''' OTHER is 4 here, 3 in TaxesOrMiscellaneousChargeType and 49 in SurchargeType, so each field
    ''' must be read with its own enum type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum TaxType
        
        EXPORT
        
        GST
        
        HST
        
        INTRACOUNTRY
        
        OTHER
        
        PST
        
        VAT
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum TaxesOrMiscellaneousChargeType
        
        COMMISSIONS
        
        DISCOUNTS
        
        HANDLING_FEES
        
        OTHER
        
        ROYALTIES_AND_LICENSE_FEES
        
        TAXES
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum TinType
        
        BUSINESS_NATIONAL
        
        BUSINESS_STATE
        
        BUSINESS_UNION
        
        PERSONAL_NATIONAL
        
        PERSONAL_STATE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum TrackingIdType
        
        EXPRESS
        
        FEDEX
        
        FREIGHT
        
        GROUND
        
        USPS
    End Enum
    
    ''' <summary>
    ''' Members are in alphabetical order, not by day count. EIGHTEEN_DAYS is 0, ONE_DAY is 9,
    ''' TWO_DAYS is 19 and UNKNOWN is 20. Arithmetic or ordering on the underlying number gives
    ''' wrong transit comparisons, and an unset field reads as EIGHTEEN_DAYS.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum TransitTimeType
        
        EIGHTEEN_DAYS
        
        EIGHT_DAYS
        
        ELEVEN_DAYS
        
        FIFTEEN_DAYS
        
        FIVE_DAYS
        
        FOURTEEN_DAYS
        
        FOUR_DAYS
        
        NINETEEN_DAYS
        
        NINE_DAYS
        
        ONE_DAY
        
        SEVENTEEN_DAYS
        
        SEVEN_DAYS
        
        SIXTEEN_DAYS
        
        SIX_DAYS
        
        TEN_DAYS
        
        THIRTEEN_DAYS
        
        THREE_DAYS
        
        TWELVE_DAYS
        
        TWENTY_DAYS
        
        TWO_DAYS
        
        UNKNOWN
    End Enum
    
    ''' <summary>
    ''' CUSTOMER is 0 here and in UploadDocumentProducerType, but FEDEX_GSMW is 4 here and 2 there.
    ''' Converting between the two types by cast only happens to work for CUSTOMER, so it must go by
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum UploadDocumentIdProducer
        
        CUSTOMER
        
        FEDEX_CAFE
        
        FEDEX_CSHP
        
        FEDEX_FXRS
        
        FEDEX_GSMW
        
        FEDEX_GTM
        
        FEDEX_INET
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum UploadDocumentProducerType
        
        CUSTOMER
        
        FEDEX_CLS
        
        FEDEX_GSMW
        
        FEDEX_GTM
        
        OTHER
    End Enum
    
    ''' <summary>
    ''' An unset field holds CERTIFICATE_OF_ORIGIN (0), not OTHER (4).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum UploadDocumentType
        
        CERTIFICATE_OF_ORIGIN
        
        COMMERCIAL_INVOICE
        
        ETD_LABEL
        
        NAFTA_CERTIFICATE_OF_ORIGIN
        
        OTHER
        
        PRO_FORMA_INVOICE
    End Enum
    
    ''' <summary>
    ''' An unset field holds CUBIC_FT (0), so a volume whose units were never set is sent as cubic
    ''' feet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum VolumeUnits
        
        CUBIC_FT
        
        CUBIC_M
    End Enum
    
    ''' <summary>
    ''' An unset field holds KG (0), so a weight whose units were never assigned is serialized as
    ''' kilograms even if the number was entered in pounds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum WeightUnits
        
        KG
        
        LB
    End Enum
    
    ''' <summary>
    ''' This is the handler signature for the asynchronous delete-shipment completion. The handler
    ''' receives the object that raised the event and the operation-specific arguments, and only
    ''' that argument type sets it apart from the other four delegates below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub deleteShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As deleteShipmentCompletedEventArgs)
    
    ''' <summary>
    ''' This is the handler shape for the asynchronous delete-tag completion. It differs from the
    ''' other delegates only in its event-args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub deleteTagCompletedEventHandler(ByVal sender As Object, ByVal e As deleteTagCompletedEventArgs)
    
    ''' <summary>
    ''' This is the handler shape for the asynchronous process-shipment completion. The outcome of
    ''' the call reaches the handler through the processShipmentCompletedEventArgs object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub processShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As processShipmentCompletedEventArgs)
    
    ''' <summary>
    ''' This is the handler shape for the asynchronous process-tag completion. It uses the same
    ''' sender-plus-arguments pattern as the other completion delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub processTagCompletedEventHandler(ByVal sender As Object, ByVal e As processTagCompletedEventArgs)
    
    ''' <summary>
    ''' This is the handler shape for the asynchronous validate-shipment completion. Handlers
    ''' attached to the matching completion event must use exactly these parameter types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub validateShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As validateShipmentCompletedEventArgs)

End Namespace
