' Declares the value sets that tracking request and reply objects carry, each bound to one
' tracking XML namespace through XmlTypeAttribute so that XmlSerializer maps member names to
' element text and back. No member has an explicit value, so each number is the member's position
' from 0 in declaration order. That order is alphabetical, which means numeric order never
' reflects time, size or severity, and an unassigned field holds the first member. These types
' belong to the TrackAWBNo namespace and its own XML namespace, apart from the shipment types, so
' values cannot be passed between the two by casting.
Option Strict On
Option Explicit On

Namespace TrackAWBNo
    
    ''' <summary>
    ''' The numbering is alphabetical, not chronological: AFTERNOON is 0, LATE_AFTERNOON 1, MID_DAY
    ''' 2 and MORNING 3. Sorting or comparing windows by their numbers does not put them in
    ''' time-of-day order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum AppointmentWindowType
        
        AFTERNOON
        
        LATE_AFTERNOON
        
        MID_DAY
        
        MORNING
    End Enum
    
    ''' <summary>
    ''' Tracking replies fill fields of this type from text. A location string missing from this
    ''' list makes XmlSerializer throw InvalidOperationException, so new values need a member added
    ''' with the exact spelling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum ArrivalLocationType
        
        AIRPORT
        
        CUSTOMER
        
        CUSTOMS_BROKER
        
        DELIVERY_LOCATION
        
        DESTINATION_AIRPORT
        
        DESTINATION_FEDEX_FACILITY
        
        DROP_BOX
        
        ENROUTE
        
        FEDEX_FACILITY
        
        FEDEX_OFFICE_LOCATION
        
        INTERLINE_CARRIER
        
        NON_FEDEX_FACILITY
        
        ORIGIN_AIRPORT
        
        ORIGIN_FEDEX_FACILITY
        
        PICKUP_LOCATION
        
        PLANE
        
        PORT_OF_ENTRY
        
        SHIP_AND_GET_LOCATION
        
        SORT_FACILITY
        
        TURNPOINT
        
        VEHICLE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum AvailableImageType
        
        BILL_OF_LADING
        
        SIGNATURE_PROOF_OF_DELIVERY
    End Enum
    
    ''' <summary>
    ''' The codes are used exactly as they are written in the XML text. An unset field holds FDXC
    ''' (0).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum CarrierCodeType
        
        FDXC
        
        FDXE
        
        FDXG
        
        FXCC
        
        FXFR
        
        FXSP
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum CustomsOptionType
        
        COURTESY_RETURN_LABEL
        
        EXHIBITION_TRADE_SHOW
        
        FAULTY_ITEM
        
        FOLLOWING_REPAIR
        
        FOR_REPAIR
        
        ITEM_FOR_LOAN
        
        OTHER
        
        REJECTED
        
        REPLACEMENT
        
        TRIAL
    End Enum
    
    ''' <summary>
    ''' REROUTE and RESCHEDULE also exist in SurchargeType, but they are separate types with
    ''' different numbers, so only the names correspond.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum DeliveryOptionType
        
        INDIRECT_SIGNATURE_RELEASE
        
        REDIRECT_TO_HOLD_AT_LOCATION
        
        REROUTE
        
        RESCHEDULE
    End Enum
    
    ''' <summary>
    ''' An unset field holds KM (0), so a distance whose units were never assigned is treated as
    ''' kilometres.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum DistanceUnits
        
        KM
        
        MI
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum EMailNotificationEventType
        
        ON_DELIVERY
        
        ON_EXCEPTION
        
        ON_SHIPMENT
        
        ON_TENDER
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum EMailNotificationFormatType
        
        HTML
        
        ''' <summary>
        ''' The brackets only escape the Visual Basic keyword; the XML text is still TEXT.
        ''' </summary>
        [TEXT]
        
        WIRELESS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum EMailNotificationRecipientType
        
        BROKER
        
        OTHER
        
        RECIPIENT
        
        SHIPPER
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum EligibilityType
        
        ELIGIBLE
        
        INELIGIBLE
        
        POSSIBLY_ELIGIBLE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum FedExLocationType
        
        FEDEX_AUTHORIZED_SHIP_CENTER
        
        FEDEX_EXPRESS_STATION
        
        FEDEX_FACILITY
        
        FEDEX_FREIGHT_SERVICE_CENTER
        
        FEDEX_GROUND_TERMINAL
        
        FEDEX_HOME_DELIVERY_STATION
        
        FEDEX_OFFICE
        
        FEDEX_SELF_SERVICE_LOCATION
        
        FEDEX_SHIPSITE
        
        FEDEX_SMART_POST_HUB
    End Enum
    
    ''' <summary>
    ''' An unset field holds CM (0), so dimensions whose units were never set are read as
    ''' centimetres.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum LinearUnits
        
        CM
        
        ''' <summary>
        ''' The brackets are required because In is a Visual Basic keyword. The XML text is IN.
        ''' </summary>
        [IN]
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum NaftaNetCostMethodCode
        
        NC
        
        NO
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum NaftaPreferenceCriterionCode
        
        A
        
        B
        
        C
        
        D
        
        E
        
        F
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum NaftaProducerDeterminationCode
        
        NO_1
        
        NO_2
        
        NO_3
        
        YES
    End Enum
    
    ''' <summary>
    ''' Alphabetical numbering puts ERROR at 0, FAILURE 1, NOTE 2, SUCCESS 3 and WARNING 4. A
    ''' numeric test such as "greater than WARNING" does not express severity, so checks must
    ''' compare named members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum NotificationSeverityType
        
        ''' <summary>
        ''' The brackets escape the Error keyword; the serialized text is ERROR.
        ''' </summary>
        [ERROR]
        
        FAILURE
        
        NOTE
        
        SUCCESS
        
        WARNING
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum OfficeOrderDeliveryMethodType
        
        COURIER
        
        OTHER
        
        PICKUP
        
        SHIPMENT
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum OperatingCompanyType
        
        FEDEX_CARGO
        
        FEDEX_CORPORATE_SERVICES
        
        FEDEX_CORPORATION
        
        FEDEX_CUSTOMER_INFORMATION_SYSTEMS
        
        FEDEX_CUSTOM_CRITICAL
        
        FEDEX_EXPRESS
        
        FEDEX_FREIGHT
        
        FEDEX_GROUND
        
        FEDEX_KINKOS
        
        FEDEX_OFFICE
        
        FEDEX_SERVICES
        
        FEDEX_TRADE_NETWORKS
    End Enum
    
    ''' <summary>
    ''' An unset field holds FEDEX_10KG_BOX (0), not YOUR_PACKAGING (10).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum PackagingType
        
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
        
        YOUR_PACKAGING
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum PieceCountLocationType
        
        DESTINATION
        
        ORIGIN
    End Enum
    
    ''' <summary>
    ''' The fifty members take values 0 through 49 alphabetically, and an unset field holds
    ''' EUROPE_FIRST_INTERNATIONAL_PRIORITY (0). Adding a service in the middle renumbers everything
    ''' after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum ServiceType
        
        EUROPE_FIRST_INTERNATIONAL_PRIORITY
        
        FEDEX_1_DAY_FREIGHT
        
        FEDEX_2_DAY
        
        FEDEX_2_DAY_AM
        
        FEDEX_2_DAY_FREIGHT
        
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
        
        INTERNATIONAL_PRIORITY
        
        INTERNATIONAL_PRIORITY_DISTRIBUTION
        
        INTERNATIONAL_PRIORITY_FREIGHT
        
        PRIORITY_OVERNIGHT
        
        SAME_DAY
        
        SAME_DAY_CITY
        
        SMART_POST
        
        STANDARD_OVERNIGHT
        
        TRANSBORDER_DISTRIBUTION_CONSOLIDATION
    End Enum
    
    ''' <summary>
    ''' PDF is 0 here but 3 in ShippingDocumentImageType, so image formats must be carried across by
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum SignatureProofOfDeliveryImageType
        
        PDF
        
        PNG
    End Enum
    

End Namespace
