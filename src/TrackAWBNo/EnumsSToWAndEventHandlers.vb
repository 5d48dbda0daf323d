' Defines the enumerations that XmlSerializer uses to read and write coded fields in the track v10
' XML namespace, and the delegate signatures for four asynchronous call-completion events. The
' XmlType attribute on each enum places it in that namespace. Because no member carries an XmlEnum
' attribute, XmlSerializer writes and reads each value as the member's exact name, so renaming a
' member changes the wire text. Reordering members changes only their implicit integer values,
' which start at 0 in declaration order. Each delegate takes the sender plus the event-args type
' named after its operation: track, sendNotifications, retrieveSignatureProofOfDeliveryLetter or
' sendSignatureProofOfDeliveryFax.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace TrackAWBNo
    
    ''' <summary>
    ''' The brackets in [SET] are needed because SET is a Visual Basic keyword, and they are not
    ''' part of the name, so XmlSerializer still writes and reads the value as SET. As in every enum
    ''' here, ACCEPTED through [SET] take the integers 0 to 7 in declaration order. An incoming
    ''' value that matches none of these eight names has no member to map to and cannot be
    ''' deserialized into this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum SpecialInstructionsStatusCode
        
        '''<remarks/>
        ACCEPTED
        
        '''<remarks/>
        CANCELLED
        
        '''<remarks/>
        DENIED
        
        '''<remarks/>
        HELD
        
        '''<remarks/>
        MODIFIED
        
        '''<remarks/>
        RELINQUISHED
        
        '''<remarks/>
        REQUESTED
        
        '''<remarks/>
        [SET]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum StringBarcodeType
        
        '''<remarks/>
        ADDRESS
        
        '''<remarks/>
        ASTRA
        
        '''<remarks/>
        FEDEX_1D
        
        '''<remarks/>
        GROUND
        
        '''<remarks/>
        POSTAL
        
        '''<remarks/>
        USPS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum TrackAdvanceNotificationStatusType
        
        '''<remarks/>
        BACK_ON_TRACK
        
        '''<remarks/>
        FAIL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum TrackChargeDetailType
        
        '''<remarks/>
        ORIGINAL_CHARGES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum TrackDeliveryOptionType
        
        '''<remarks/>
        APPOINTMENT
        
        '''<remarks/>
        DATE_CERTAIN
        
        '''<remarks/>
        ELECTRONIC_SIGNATURE_RELEASE
        
        '''<remarks/>
        EVENING
        
        '''<remarks/>
        REDIRECT_TO_HOLD_AT_LOCATION
        
        '''<remarks/>
        REROUTE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum TrackDetailAttributeType
        
        '''<remarks/>
        INCLUDED_IN_WATCHLIST
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum TrackIdentifierType
        
        '''<remarks/>
        BILL_OF_LADING
        
        '''<remarks/>
        COD_RETURN_TRACKING_NUMBER
        
        '''<remarks/>
        CUSTOMER_AUTHORIZATION_NUMBER
        
        '''<remarks/>
        CUSTOMER_REFERENCE
        
        '''<remarks/>
        DEPARTMENT
        
        '''<remarks/>
        DOCUMENT_AIRWAY_BILL
        
        '''<remarks/>
        FREE_FORM_REFERENCE
        
        '''<remarks/>
        GROUND_INTERNATIONAL
        
        '''<remarks/>
        GROUND_SHIPMENT_ID
        
        '''<remarks/>
        GROUP_MPS
        
        '''<remarks/>
        INVOICE
        
        '''<remarks/>
        JOB_GLOBAL_TRACKING_NUMBER
        
        '''<remarks/>
        ORDER_GLOBAL_TRACKING_NUMBER
        
        '''<remarks/>
        ORDER_TO_PAY_NUMBER
        
        '''<remarks/>
        OUTBOUND_LINK_TO_RETURN
        
        '''<remarks/>
        PARTNER_CARRIER_NUMBER
        
        '''<remarks/>
        PART_NUMBER
        
        '''<remarks/>
        PURCHASE_ORDER
        
        '''<remarks/>
        REROUTE_TRACKING_NUMBER
        
        '''<remarks/>
        RETURNED_TO_SHIPPER_TRACKING_NUMBER
        
        '''<remarks/>
        RETURN_MATERIALS_AUTHORIZATION
        
        '''<remarks/>
        SHIPPER_REFERENCE
        
        '''<remarks/>
        STANDARD_MPS
        
        '''<remarks/>
        TRACKING_NUMBER_OR_DOORTAG
        
        '''<remarks/>
        TRANSPORTATION_CONTROL_NUMBER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum TrackPaymentType
        
        '''<remarks/>
        CASH_OR_CHECK_AT_DESTINATION
        
        '''<remarks/>
        CASH_OR_CHECK_AT_ORIGIN
        
        '''<remarks/>
        CREDIT_CARD_AT_DESTINATION
        
        '''<remarks/>
        CREDIT_CARD_AT_ORIGIN
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        RECIPIENT_ACCOUNT
        
        '''<remarks/>
        SHIPPER_ACCOUNT
        
        '''<remarks/>
        THIRD_PARTY_ACCOUNT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum TrackPossessionStatusType
        
        '''<remarks/>
        BROKER
        
        '''<remarks/>
        CARRIER
        
        '''<remarks/>
        CUSTOMS
        
        '''<remarks/>
        RECIPIENT
        
        '''<remarks/>
        SHIPPER
        
        '''<remarks/>
        SPLIT_STATUS
        
        '''<remarks/>
        TRANSFER_PARTNER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum TrackRequestProcessingOptionType
        
        '''<remarks/>
        INCLUDE_DETAILED_SCANS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum TrackReturnLabelType
        
        '''<remarks/>
        EMAIL
        
        '''<remarks/>
        PRINT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum TrackReturnMovementStatusType
        
        '''<remarks/>
        MOVEMENT_OCCURRED
        
        '''<remarks/>
        NO_MOVEMENT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum TrackSpecialHandlingType
        
        '''<remarks/>
        ACCESSIBLE_DANGEROUS_GOODS
        
        '''<remarks/>
        ADULT_SIGNATURE_OPTION
        
        '''<remarks/>
        AIRBILL_AUTOMATION
        
        '''<remarks/>
        AIRBILL_DELIVERY
        
        '''<remarks/>
        ALCOHOL
        
        '''<remarks/>
        AM_DELIVERY_GUARANTEE
        
        '''<remarks/>
        APPOINTMENT_DELIVERY
        
        '''<remarks/>
        BILL_RECIPIENT
        
        '''<remarks/>
        BROKER_SELECT_OPTION
        
        '''<remarks/>
        CALL_BEFORE_DELIVERY
        
        '''<remarks/>
        CALL_TAG
        
        '''<remarks/>
        CALL_TAG_DAMAGE
        
        '''<remarks/>
        CHARGEABLE_CODE
        
        '''<remarks/>
        COD
        
        '''<remarks/>
        COLLECT
        
        '''<remarks/>
        CONSOLIDATION
        
        '''<remarks/>
        CONSOLIDATION_SMALLS_BAG
        
        '''<remarks/>
        CURRENCY
        
        '''<remarks/>
        CUT_FLOWERS
        
        '''<remarks/>
        DATE_CERTAIN_DELIVERY
        
        '''<remarks/>
        DELIVERY_ON_INVOICE_ACCEPTANCE
        
        '''<remarks/>
        DELIVERY_REATTEMPT
        
        '''<remarks/>
        DELIVERY_RECEIPT
        
        '''<remarks/>
        DELIVER_WEEKDAY
        
        '''<remarks/>
        DIRECT_SIGNATURE_OPTION
        
        '''<remarks/>
        DOMESTIC
        
        '''<remarks/>
        DO_NOT_BREAK_DOWN_PALLETS
        
        '''<remarks/>
        DO_NOT_STACK_PALLETS
        
        '''<remarks/>
        DRY_ICE
        
        '''<remarks/>
        DRY_ICE_ADDED
        
        '''<remarks/>
        EAST_COAST_SPECIAL
        
        '''<remarks/>
        ELECTRONIC_COD
        
        '''<remarks/>
        ELECTRONIC_SIGNATURE_SERVICE
        
        '''<remarks/>
        EVENING_DELIVERY
        
        '''<remarks/>
        EXCLUSIVE_USE
        
        '''<remarks/>
        EXTENDED_DELIVERY
        
        '''<remarks/>
        EXTENDED_PICKUP
        
        '''<remarks/>
        EXTRA_LABOR
        
        '''<remarks/>
        EXTREME_LENGTH
        
        '''<remarks/>
        FOOD
        
        '''<remarks/>
        FREIGHT_ON_VALUE_CARRIER_RISK
        
        '''<remarks/>
        FREIGHT_ON_VALUE_OWN_RISK
        
        '''<remarks/>
        FREIGHT_TO_COLLECT
        
        '''<remarks/>
        FULLY_REGULATED_DANGEROUS_GOODS
        
        '''<remarks/>
        GEL_PACKS_ADDED_OR_REPLACED
        
        '''<remarks/>
        GROUND_SUPPORT_FOR_SMARTPOST
        
        '''<remarks/>
        GUARANTEED_FUNDS
        
        '''<remarks/>
        HAZMAT
        
        '''<remarks/>
        HIGH_FLOOR
        
        '''<remarks/>
        HOLD_AT_LOCATION
        
        '''<remarks/>
        HOLIDAY_DELIVERY
        
        '''<remarks/>
        INACCESSIBLE_DANGEROUS_GOODS
        
        '''<remarks/>
        INDIRECT_SIGNATURE_OPTION
        
        '''<remarks/>
        INSIDE_DELIVERY
        
        '''<remarks/>
        INSIDE_PICKUP
        
        '''<remarks/>
        INTERNATIONAL
        
        '''<remarks/>
        INTERNATIONAL_CONTROLLED_EXPORT
        
        '''<remarks/>
        INTERNATIONAL_MAIL_SERVICE
        
        '''<remarks/>
        INTERNATIONAL_TRAFFIC_IN_ARMS_REGULATIONS
        
        '''<remarks/>
        LIFTGATE
        
        '''<remarks/>
        LIFTGATE_DELIVERY
        
        '''<remarks/>
        LIFTGATE_PICKUP
        
        '''<remarks/>
        LIMITED_ACCESS_DELIVERY
        
        '''<remarks/>
        LIMITED_ACCESS_PICKUP
        
        '''<remarks/>
        LIMITED_QUANTITIES_DANGEROUS_GOODS
        
        '''<remarks/>
        MARKING_OR_TAGGING
        
        '''<remarks/>
        NET_RETURN
        
        '''<remarks/>
        NON_BUSINESS_TIME
        
        '''<remarks/>
        NON_STANDARD_CONTAINER
        
        '''<remarks/>
        NO_SIGNATURE_REQUIRED_SIGNATURE_OPTION
        
        '''<remarks/>
        ORDER_NOTIFY
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        OTHER_REGULATED_MATERIAL_DOMESTIC
        
        '''<remarks/>
        PACKAGE_RETURN_PROGRAM
        
        '''<remarks/>
        PIECE_COUNT_VERIFICATION
        
        '''<remarks/>
        POISON
        
        '''<remarks/>
        PREPAID
        
        '''<remarks/>
        PRIORITY_ALERT
        
        '''<remarks/>
        PRIORITY_ALERT_PLUS
        
        '''<remarks/>
        PROTECTION_FROM_FREEZING
        
        '''<remarks/>
        RAIL_MODE
        
        '''<remarks/>
        RECONSIGNMENT_CHARGES
        
        '''<remarks/>
        REROUTE_CROSS_COUNTRY_DEFERRED
        
        '''<remarks/>
        REROUTE_CROSS_COUNTRY_EXPEDITED
        
        '''<remarks/>
        REROUTE_LOCAL
        
        '''<remarks/>
        RESIDENTIAL_DELIVERY
        
        '''<remarks/>
        RESIDENTIAL_PICKUP
        
        '''<remarks/>
        RETURNS_CLEARANCE
        
        '''<remarks/>
        RETURNS_CLEARANCE_SPECIAL_ROUTING_REQUIRED
        
        '''<remarks/>
        RETURN_MANAGER
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SHIPMENT_PLACED_IN_COLD_STORAGE
        
        '''<remarks/>
        SINGLE_SHIPMENT
        
        '''<remarks/>
        SMALL_QUANTITY_EXCEPTION
        
        '''<remarks/>
        SORT_AND_SEGREGATE
        
        '''<remarks/>
        SPECIAL_DELIVERY
        
        '''<remarks/>
        SPECIAL_EQUIPMENT
        
        '''<remarks/>
        STANDARD_GROUND_SERVICE
        
        '''<remarks/>
        STORAGE
        
        '''<remarks/>
        SUNDAY_DELIVERY
        
        '''<remarks/>
        THIRD_PARTY_BILLING
        
        '''<remarks/>
        THIRD_PARTY_CONSIGNEE
        
        '''<remarks/>
        TOP_LOAD
        
        '''<remarks/>
        WEEKEND_DELIVERY
        
        '''<remarks/>
        WEEKEND_PICKUP
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum WeightUnits
        
        '''<remarks/>
        KG
        
        '''<remarks/>
        LB
    End Enum
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub sendSignatureProofOfDeliveryFaxCompletedEventHandler(ByVal sender As Object, ByVal e As sendSignatureProofOfDeliveryFaxCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub sendNotificationsCompletedEventHandler(ByVal sender As Object, ByVal e As sendNotificationsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub retrieveSignatureProofOfDeliveryLetterCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveSignatureProofOfDeliveryLetterCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub trackCompletedEventHandler(ByVal sender As Object, ByVal e As trackCompletedEventArgs)
    
End Namespace
