' Declares the XML-serializable data shapes for a package tracking exchange. A TrackRequest
' carries authentication, client and transaction details plus one or more TrackSelectionDetail
' entries, and a TrackReply returns CompletedTrackDetail entries that each hold TrackDetail
' records. Each class is a set of private fields behind plain Get/Set properties with no logic, so
' the XmlSerializer, steered only by the attributes, does all reading and writing. Optional
' value-type members are paired with an XmlIgnore'd Boolean Specified flag; on writing, the flag
' decides whether the element is emitted, and on reading, it reports whether the element was
' present. No member depends on call order, and state is shared only through the object and array
' references the properties hand out.
Option Strict On
Option Explicit On


Namespace TrackAWBNo
    
    ''' <summary>
    ''' These attributes recur on every class here. XmlType places the type in the track v10
    ''' namespace, so its elements are written namespace-qualified and must match that namespace
    ''' when read. Serializable lets runtime formatters copy the private fields. DebuggerStepThrough
    ''' makes the debugger step over these accessors. DesignerCategory "code" keeps design tools
    ''' from trying to open the class as a component. Element names come straight from property
    ''' names, because no attribute here renames a member, so renaming any property changes the XML
    ''' the service reads or writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackDetail
        
        ''' <summary>
        ''' Every field in this class starts as Nothing, False or its type's default and stays that
        ''' way until a caller or the serializer assigns it. A reply that omits an element therefore
        ''' leaves the matching field at that default rather than raising an error, so consumers
        ''' must check for Nothing before dereferencing a nested object.
        ''' </summary>
        Private notificationField As Notification
        
        Private trackingNumberField As String
        
        Private barcodeField As StringBarcode
        
        Private trackingNumberUniqueIdentifierField As String
        
        Private statusDetailField As TrackStatusDetail
        
        ''' <summary>
        ''' Array fields such as this one are written as repeated sibling elements with no wrapper
        ''' element around them. A Nothing array writes no elements at all.
        ''' </summary>
        Private customerExceptionRequestsField() As CustomerExceptionRequestDetail
        
        Private reconciliationField As TrackReconciliation
        
        Private serviceCommitMessageField As String
        
        Private destinationServiceAreaField As String
        
        Private destinationServiceAreaDescriptionField As String
        
        Private carrierCodeField As CarrierCodeType
        
        ''' <summary>
        ''' Paired with carrierCodeField. An enum field always holds some value, by default its
        ''' first member, so only this flag tells whether CarrierCode is really present. While it is
        ''' False, the serializer skips the CarrierCode element even if carrierCodeField was
        ''' assigned.
        ''' </summary>
        Private carrierCodeFieldSpecified As Boolean
        
        Private operatingCompanyField As OperatingCompanyType
        
        Private operatingCompanyFieldSpecified As Boolean
        
        Private operatingCompanyOrCarrierDescriptionField As String
        
        Private cartageAgentCompanyNameField As String
        
        Private productionLocationContactAndAddressField As ContactAndAddress
        
        Private otherIdentifiersField() As TrackOtherIdentifierDetail
        
        Private formIdField As String
        
        Private serviceField As TrackServiceDescriptionDetail
        
        Private packageWeightField As Weight
        
        Private packageDimensionsField As Dimensions
        
        Private packageDimensionalWeightField As Weight
        
        Private shipmentWeightField As Weight
        
        Private packagingField As String
        
        Private packagingTypeField As PackagingType
        
        Private packagingTypeFieldSpecified As Boolean
        
        Private packageSequenceNumberField As String
        
        ''' <summary>
        ''' Counts such as this are kept as strings rather than integers, so the schema's unbounded
        ''' non-negative integer can never overflow a .NET Integer on read. The cost is that callers
        ''' must parse the value themselves.
        ''' </summary>
        Private packageCountField As String
        
        Private chargesField() As TrackChargeDetail
        
        Private nickNameField As String
        
        Private notesField As String
        
        Private attributesField() As TrackDetailAttributeType
        
        Private shipmentContentsField() As ContentRecord
        
        Private packageContentsField() As String
        
        Private clearanceLocationCodeField As String
        
        Private commoditiesField() As Commodity
        
        Private returnDetailField As TrackReturnDetail
        
        Private customsOptionDetailsField() As CustomsOptionDetail
        
        Private advanceNotificationDetailField As TrackAdvanceNotificationDetail
        
        Private specialHandlingsField() As TrackSpecialHandling
        
        Private shipperField As Contact
        
        Private possessionStatusField As TrackPossessionStatusType
        
        Private possessionStatusFieldSpecified As Boolean
        
        Private shipperAddressField As Address
        
        Private originLocationAddressField As Address
        
        Private originStationIdField As String
        
        ''' <summary>
        ''' A Date field cannot be Nothing and defaults to Date.MinValue. The companion flag below
        ''' is the only way to tell "no estimate sent" from a real value, so read
        ''' estimatedPickupTimestampField only when that flag is True.
        ''' </summary>
        Private estimatedPickupTimestampField As Date
        
        Private estimatedPickupTimestampFieldSpecified As Boolean
        
        Private shipTimestampField As Date
        
        Private shipTimestampFieldSpecified As Boolean
        
        Private totalTransitDistanceField As Distance
        
        Private distanceToDestinationField As Distance
        
        Private specialInstructionsField() As TrackSpecialInstruction
        
        Private recipientField As Contact
        
        Private lastUpdatedDestinationAddressField As Address
        
        Private destinationAddressField As Address
        
        Private holdAtLocationContactField As Contact
        
        Private holdAtLocationAddressField As Address
        
        Private destinationStationIdField As String
        
        Private destinationLocationAddressField As Address
        
        Private destinationLocationTypeField As FedExLocationType
        
        Private destinationLocationTypeFieldSpecified As Boolean
        
        Private destinationLocationTimeZoneOffsetField As String
        
        ''' <summary>
        ''' The commitment, appointment, estimated and actual delivery timestamps that follow all
        ''' use the same pattern of a Date field plus a Specified flag. Each pair is independent, so
        ''' any subset of them can be present in a single record.
        ''' </summary>
        Private commitmentTimestampField As Date
        
        Private commitmentTimestampFieldSpecified As Boolean
        
        Private appointmentDeliveryTimestampField As Date
        
        Private appointmentDeliveryTimestampFieldSpecified As Boolean
        
        Private estimatedDeliveryTimestampField As Date
        
        Private estimatedDeliveryTimestampFieldSpecified As Boolean
        
        Private actualDeliveryTimestampField As Date
        
        Private actualDeliveryTimestampFieldSpecified As Boolean
        
        Private actualDeliveryAddressField As Address
        
        Private officeOrderDeliveryMethodField As OfficeOrderDeliveryMethodType
        
        Private officeOrderDeliveryMethodFieldSpecified As Boolean
        
        Private deliveryLocationTypeField As TrackDeliveryLocationType
        
        Private deliveryLocationTypeFieldSpecified As Boolean
        
        Private deliveryLocationDescriptionField As String
        
        Private deliveryAttemptsField As String
        
        Private deliverySignatureNameField As String
        
        Private pieceCountVerificationDetailsField() As PieceCountVerificationDetail
        
        Private totalUniqueAddressCountInConsolidationField As String
        
        Private availableImagesField() As AvailableImageType
        
        Private signatureField As SignatureImageDetail
        
        Private notificationEventsAvailableField() As EMailNotificationEventType
        
        Private splitShipmentPartsField() As TrackSplitShipmentPart
        
        Private deliveryOptionEligibilityDetailsField() As DeliveryOptionEligibilityDetail
        
        ''' <summary>
        ''' Holds the record's event list in whatever order the serializer read the Events elements.
        ''' Nothing here sorts or de-duplicates the entries.
        ''' </summary>
        Private eventsField() As TrackEvent
        
        Public Property Notification() As Notification
            Get
                ' The getter returns the stored reference itself, not a copy. Changing the
                ' returned object's members therefore changes this TrackDetail's state, and the
                ' same holds for every reference-typed and array property in this document.
                Return Me.notificationField
            End Get
            Set
                Me.notificationField = value
            End Set
        End Property
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                ' Assigns without any check, so a Nothing, empty or badly formatted tracking
                ' number is accepted here. Any such problem would only surface when the service
                ' processes the value.
                Me.trackingNumberField = value
            End Set
        End Property
        
        Public Property Barcode() As StringBarcode
            Get
                Return Me.barcodeField
            End Get
            Set
                Me.barcodeField = value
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
        
        Public Property StatusDetail() As TrackStatusDetail
            Get
                Return Me.statusDetailField
            End Get
            Set
                Me.statusDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name given here matches the property name. It makes the array serialize as
        ''' repeated CustomerExceptionRequests elements directly inside TrackDetail, rather than as
        ''' one wrapper element containing child items.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerExceptionRequests")>  _
        Public Property CustomerExceptionRequests() As CustomerExceptionRequestDetail()
            Get
                Return Me.customerExceptionRequestsField
            End Get
            Set
                Me.customerExceptionRequestsField = value
            End Set
        End Property
        
        Public Property Reconciliation() As TrackReconciliation
            Get
                Return Me.reconciliationField
            End Get
            Set
                Me.reconciliationField = value
            End Set
        End Property
        
        Public Property ServiceCommitMessage() As String
            Get
                Return Me.serviceCommitMessageField
            End Get
            Set
                Me.serviceCommitMessageField = value
            End Set
        End Property
        
        Public Property DestinationServiceArea() As String
            Get
                Return Me.destinationServiceAreaField
            End Get
            Set
                Me.destinationServiceAreaField = value
            End Set
        End Property
        
        Public Property DestinationServiceAreaDescription() As String
            Get
                Return Me.destinationServiceAreaDescriptionField
            End Get
            Set
                Me.destinationServiceAreaDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning CarrierCode alone does not put it into the XML. A caller building an object
        ''' must also set CarrierCodeSpecified to True, or the serializer treats the value as
        ''' absent.
        ''' </summary>
        Public Property CarrierCode() As CarrierCodeType
            Get
                Return Me.carrierCodeField
            End Get
            Set
                Me.carrierCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. The serializer still recognises the
        ''' name-plus-Specified pattern, consults the flag before writing CarrierCode, and sets it
        ''' to True when it reads a CarrierCode element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CarrierCodeSpecified() As Boolean
            Get
                Return Me.carrierCodeFieldSpecified
            End Get
            Set
                Me.carrierCodeFieldSpecified = value
            End Set
        End Property
        
        Public Property OperatingCompany() As OperatingCompanyType
            Get
                Return Me.operatingCompanyField
            End Get
            Set
                Me.operatingCompanyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Works the same way as CarrierCodeSpecified but for OperatingCompany. With this flag left
        ''' False, a deserialized OperatingCompany holds only the enum default, not a value from the
        ''' reply.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OperatingCompanySpecified() As Boolean
            Get
                Return Me.operatingCompanyFieldSpecified
            End Get
            Set
                Me.operatingCompanyFieldSpecified = value
            End Set
        End Property
        
        Public Property OperatingCompanyOrCarrierDescription() As String
            Get
                Return Me.operatingCompanyOrCarrierDescriptionField
            End Get
            Set
                Me.operatingCompanyOrCarrierDescriptionField = value
            End Set
        End Property
        
        Public Property CartageAgentCompanyName() As String
            Get
                Return Me.cartageAgentCompanyNameField
            End Get
            Set
                Me.cartageAgentCompanyNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a single composite object, not a pair of separate contact and address members.
        ''' If the reply omits it, the value is Nothing, so accessing its members needs a Nothing
        ''' check first.
        ''' </summary>
        Public Property ProductionLocationContactAndAddress() As ContactAndAddress
            Get
                Return Me.productionLocationContactAndAddressField
            End Get
            Set
                Me.productionLocationContactAndAddressField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("OtherIdentifiers")>  _
        Public Property OtherIdentifiers() As TrackOtherIdentifierDetail()
            Get
                Return Me.otherIdentifiersField
            End Get
            Set
                Me.otherIdentifiersField = value
            End Set
        End Property
        
        Public Property FormId() As String
            Get
                Return Me.formIdField
            End Get
            Set
                Me.formIdField = value
            End Set
        End Property
        
        Public Property Service() As TrackServiceDescriptionDetail
            Get
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' PackageWeight, PackageDimensionalWeight and ShipmentWeight are separate objects. No code
        ''' here derives one from another or checks that they agree, so each reflects only what was
        ''' sent or assigned.
        ''' </summary>
        Public Property PackageWeight() As Weight
            Get
                Return Me.packageWeightField
            End Get
            Set
                Me.packageWeightField = value
            End Set
        End Property
        
        Public Property PackageDimensions() As Dimensions
            Get
                Return Me.packageDimensionsField
            End Get
            Set
                Me.packageDimensionsField = value
            End Set
        End Property
        
        Public Property PackageDimensionalWeight() As Weight
            Get
                Return Me.packageDimensionalWeightField
            End Get
            Set
                Me.packageDimensionalWeightField = value
            End Set
        End Property
        
        Public Property ShipmentWeight() As Weight
            Get
                Return Me.shipmentWeightField
            End Get
            Set
                Me.shipmentWeightField = value
            End Set
        End Property
        
        Public Property Packaging() As String
            Get
                Return Me.packagingField
            End Get
            Set
                Me.packagingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A typed enum that sits beside the free-text Packaging string. The two are not linked, so
        ''' either can be present without the other; the enum counts only when
        ''' PackagingTypeSpecified is True.
        ''' </summary>
        Public Property PackagingType() As PackagingType
            Get
                Return Me.packagingTypeField
            End Get
            Set
                Me.packagingTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingTypeSpecified() As Boolean
            Get
                Return Me.packagingTypeFieldSpecified
            End Get
            Set
                Me.packagingTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The nonNegativeInteger data type marks the schema type while the value stays a String.
        ''' For example, a sequence number of "2" must be converted by the caller, such as with
        ''' Integer.Parse, and under Option Strict it cannot be assigned to an Integer without an
        ''' explicit conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(dataType:="nonNegativeInteger")>  _
        Public Property PackageSequenceNumber() As String
            Get
                Return Me.packageSequenceNumberField
            End Get
            Set
                Me.packageSequenceNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same representation as PackageSequenceNumber. The schema type allows "0". Nothing in
        ''' this class compares PackageCount with PackageSequenceNumber or with the length of any
        ''' array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(dataType:="nonNegativeInteger")>  _
        Public Property PackageCount() As String
            Get
                Return Me.packageCountField
            End Get
            Set
                Me.packageCountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each TrackChargeDetail in the array becomes its own Charges element. Setting the
        ''' property to an empty array or to Nothing both result in no Charges elements being
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Charges")>  _
        Public Property Charges() As TrackChargeDetail()
            Get
                Return Me.chargesField
            End Get
            Set
                Me.chargesField = value
            End Set
        End Property
        
        Public Property NickName() As String
            Get
                Return Me.nickNameField
            End Get
            Set
                Me.nickNameField = value
            End Set
        End Property
        
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Attributes")>  _
        Public Property Attributes() As TrackDetailAttributeType()
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ShipmentContents")>  _
        Public Property ShipmentContents() As ContentRecord()
            Get
                Return Me.shipmentContentsField
            End Get
            Set
                Me.shipmentContentsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each string in the array is written as its own PackageContents element holding that
        ''' text. For example, an array of two strings produces two sibling elements, in array
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PackageContents")>  _
        Public Property PackageContents() As String()
            Get
                Return Me.packageContentsField
            End Get
            Set
                Me.packageContentsField = value
            End Set
        End Property
        
        Public Property ClearanceLocationCode() As String
            Get
                Return Me.clearanceLocationCodeField
            End Get
            Set
                Me.clearanceLocationCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Commodities and ShipmentContents are independent arrays of different types. Nothing here
        ''' keeps them consistent with each other or with PackageContents.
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
        
        Public Property ReturnDetail() As TrackReturnDetail
            Get
                Return Me.returnDetailField
            End Get
            Set
                Me.returnDetailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("CustomsOptionDetails")>  _
        Public Property CustomsOptionDetails() As CustomsOptionDetail()
            Get
                Return Me.customsOptionDetailsField
            End Get
            Set
                Me.customsOptionDetailsField = value
            End Set
        End Property
        
        Public Property AdvanceNotificationDetail() As TrackAdvanceNotificationDetail
            Get
                Return Me.advanceNotificationDetailField
            End Get
            Set
                Me.advanceNotificationDetailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SpecialHandlings")>  _
        Public Property SpecialHandlings() As TrackSpecialHandling()
            Get
                Return Me.specialHandlingsField
            End Get
            Set
                Me.specialHandlingsField = value
            End Set
        End Property
        
        Public Property Shipper() As Contact
            Get
                Return Me.shipperField
            End Get
            Set
                Me.shipperField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other enums, a value read from a reply is meaningful only when
        ''' PossessionStatusSpecified is True. Otherwise the property returns the enum's default
        ''' member, which looks like a real status.
        ''' </summary>
        Public Property PossessionStatus() As TrackPossessionStatusType
            Get
                Return Me.possessionStatusField
            End Get
            Set
                Me.possessionStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PossessionStatusSpecified() As Boolean
            Get
                Return Me.possessionStatusFieldSpecified
            End Get
            Set
                Me.possessionStatusFieldSpecified = value
            End Set
        End Property
        
        Public Property ShipperAddress() As Address
            Get
                Return Me.shipperAddressField
            End Get
            Set
                Me.shipperAddressField = value
            End Set
        End Property
        
        Public Property OriginLocationAddress() As Address
            Get
                Return Me.originLocationAddressField
            End Get
            Set
                Me.originLocationAddressField = value
            End Set
        End Property
        
        Public Property OriginStationId() As String
            Get
                Return Me.originStationIdField
            End Get
            Set
                Me.originStationIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Date property has no data type override, so it is written as a full date-time,
        ''' unlike the date-only range bounds in TrackSelectionDetail.
        ''' </summary>
        Public Property EstimatedPickupTimestamp() As Date
            Get
                Return Me.estimatedPickupTimestampField
            End Get
            Set
                Me.estimatedPickupTimestampField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EstimatedPickupTimestampSpecified() As Boolean
            Get
                Return Me.estimatedPickupTimestampFieldSpecified
            End Get
            Set
                Me.estimatedPickupTimestampFieldSpecified = value
            End Set
        End Property
        
        Public Property ShipTimestamp() As Date
            Get
                Return Me.shipTimestampField
            End Get
            Set
                Me.shipTimestampField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipTimestampSpecified() As Boolean
            Get
                Return Me.shipTimestampFieldSpecified
            End Get
            Set
                Me.shipTimestampFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalTransitDistance and DistanceToDestination are separate Distance objects. No
        ''' remaining distance is computed from the two; both simply hold what the reply supplied.
        ''' </summary>
        Public Property TotalTransitDistance() As Distance
            Get
                Return Me.totalTransitDistanceField
            End Get
            Set
                Me.totalTransitDistanceField = value
            End Set
        End Property
        
        Public Property DistanceToDestination() As Distance
            Get
                Return Me.distanceToDestinationField
            End Get
            Set
                Me.distanceToDestinationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SpecialInstructions")>  _
        Public Property SpecialInstructions() As TrackSpecialInstruction()
            Get
                Return Me.specialInstructionsField
            End Get
            Set
                Me.specialInstructionsField = value
            End Set
        End Property
        
        Public Property Recipient() As Contact
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        ''' <summary>
        ''' LastUpdatedDestinationAddress, DestinationAddress and DestinationLocationAddress are
        ''' three distinct Address references. No code here chooses between them or copies one into
        ''' another.
        ''' </summary>
        Public Property LastUpdatedDestinationAddress() As Address
            Get
                Return Me.lastUpdatedDestinationAddressField
            End Get
            Set
                Me.lastUpdatedDestinationAddressField = value
            End Set
        End Property
        
        Public Property DestinationAddress() As Address
            Get
                Return Me.destinationAddressField
            End Get
            Set
                Me.destinationAddressField = value
            End Set
        End Property
        
        Public Property HoldAtLocationContact() As Contact
            Get
                Return Me.holdAtLocationContactField
            End Get
            Set
                Me.holdAtLocationContactField = value
            End Set
        End Property
        
        Public Property HoldAtLocationAddress() As Address
            Get
                Return Me.holdAtLocationAddressField
            End Get
            Set
                Me.holdAtLocationAddressField = value
            End Set
        End Property
        
        Public Property DestinationStationId() As String
            Get
                Return Me.destinationStationIdField
            End Get
            Set
                Me.destinationStationIdField = value
            End Set
        End Property
        
        Public Property DestinationLocationAddress() As Address
            Get
                Return Me.destinationLocationAddressField
            End Get
            Set
                Me.destinationLocationAddressField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A value read from a reply is meaningful only when DestinationLocationTypeSpecified is
        ''' True. Otherwise the property returns the enum's default member.
        ''' </summary>
        Public Property DestinationLocationType() As FedExLocationType
            Get
                Return Me.destinationLocationTypeField
            End Get
            Set
                Me.destinationLocationTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DestinationLocationTypeSpecified() As Boolean
            Get
                Return Me.destinationLocationTypeFieldSpecified
            End Get
            Set
                Me.destinationLocationTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The offset is kept as raw text and is never applied to any Date property here, so
        ''' converting the destination timestamps to local time is left to the caller.
        ''' </summary>
        Public Property DestinationLocationTimeZoneOffset() As String
            Get
                Return Me.destinationLocationTimeZoneOffsetField
            End Get
            Set
                Me.destinationLocationTimeZoneOffsetField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The companion flag below must be True for this value to be written, and it is set to
        ''' True on read only when a CommitmentTimestamp element was present.
        ''' </summary>
        Public Property CommitmentTimestamp() As Date
            Get
                Return Me.commitmentTimestampField
            End Get
            Set
                Me.commitmentTimestampField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CommitmentTimestampSpecified() As Boolean
            Get
                Return Me.commitmentTimestampFieldSpecified
            End Get
            Set
                Me.commitmentTimestampFieldSpecified = value
            End Set
        End Property
        
        Public Property AppointmentDeliveryTimestamp() As Date
            Get
                Return Me.appointmentDeliveryTimestampField
            End Get
            Set
                Me.appointmentDeliveryTimestampField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AppointmentDeliveryTimestampSpecified() As Boolean
            Get
                Return Me.appointmentDeliveryTimestampFieldSpecified
            End Get
            Set
                Me.appointmentDeliveryTimestampFieldSpecified = value
            End Set
        End Property
        
        Public Property EstimatedDeliveryTimestamp() As Date
            Get
                Return Me.estimatedDeliveryTimestampField
            End Get
            Set
                Me.estimatedDeliveryTimestampField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EstimatedDeliveryTimestampSpecified() As Boolean
            Get
                Return Me.estimatedDeliveryTimestampFieldSpecified
            End Get
            Set
                Me.estimatedDeliveryTimestampFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Consumers checking whether a delivery happened should test
        ''' ActualDeliveryTimestampSpecified, not compare this value with Date.MinValue. A present
        ''' element would still leave the flag True even if it carried the minimum date.
        ''' </summary>
        Public Property ActualDeliveryTimestamp() As Date
            Get
                Return Me.actualDeliveryTimestampField
            End Get
            Set
                Me.actualDeliveryTimestampField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ActualDeliveryTimestampSpecified() As Boolean
            Get
                Return Me.actualDeliveryTimestampFieldSpecified
            End Get
            Set
                Me.actualDeliveryTimestampFieldSpecified = value
            End Set
        End Property
        
        Public Property ActualDeliveryAddress() As Address
            Get
                Return Me.actualDeliveryAddressField
            End Get
            Set
                Me.actualDeliveryAddressField = value
            End Set
        End Property
        
        Public Property OfficeOrderDeliveryMethod() As OfficeOrderDeliveryMethodType
            Get
                Return Me.officeOrderDeliveryMethodField
            End Get
            Set
                Me.officeOrderDeliveryMethodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OfficeOrderDeliveryMethodSpecified() As Boolean
            Get
                Return Me.officeOrderDeliveryMethodFieldSpecified
            End Get
            Set
                Me.officeOrderDeliveryMethodFieldSpecified = value
            End Set
        End Property
        
        Public Property DeliveryLocationType() As TrackDeliveryLocationType
            Get
                Return Me.deliveryLocationTypeField
            End Get
            Set
                Me.deliveryLocationTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryLocationTypeSpecified() As Boolean
            Get
                Return Me.deliveryLocationTypeFieldSpecified
            End Get
            Set
                Me.deliveryLocationTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property DeliveryLocationDescription() As String
            Get
                Return Me.deliveryLocationDescriptionField
            End Get
            Set
                Me.deliveryLocationDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text under the non-negative integer schema type. For example, "3" parses to 3,
        ''' and a reply that omits the element leaves the value Nothing rather than "0".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(dataType:="nonNegativeInteger")>  _
        Public Property DeliveryAttempts() As String
            Get
                Return Me.deliveryAttemptsField
            End Get
            Set
                Me.deliveryAttemptsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text taken as-is from the reply. It is not validated or trimmed here.
        ''' </summary>
        Public Property DeliverySignatureName() As String
            Get
                Return Me.deliverySignatureNameField
            End Get
            Set
                Me.deliverySignatureNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("PieceCountVerificationDetails")>  _
        Public Property PieceCountVerificationDetails() As PieceCountVerificationDetail()
            Get
                Return Me.pieceCountVerificationDetailsField
            End Get
            Set
                Me.pieceCountVerificationDetailsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another unbounded count kept as a string, so a very large value from the service is read
        ''' without overflow. Only a caller's parse into a fixed-width integer could fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(dataType:="nonNegativeInteger")>  _
        Public Property TotalUniqueAddressCountInConsolidation() As String
            Get
                Return Me.totalUniqueAddressCountInConsolidationField
            End Get
            Set
                Me.totalUniqueAddressCountInConsolidationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("AvailableImages")>  _
        Public Property AvailableImages() As AvailableImageType()
            Get
                Return Me.availableImagesField
            End Get
            Set
                Me.availableImagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A single SignatureImageDetail object, separate from the AvailableImages list. Nothing
        ''' here requires Signature to be present when AvailableImages lists an image type.
        ''' </summary>
        Public Property Signature() As SignatureImageDetail
            Get
                Return Me.signatureField
            End Get
            Set
                Me.signatureField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("NotificationEventsAvailable")>  _
        Public Property NotificationEventsAvailable() As EMailNotificationEventType()
            Get
                Return Me.notificationEventsAvailableField
            End Get
            Set
                Me.notificationEventsAvailableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SplitShipmentParts")>  _
        Public Property SplitShipmentParts() As TrackSplitShipmentPart()
            Get
                Return Me.splitShipmentPartsField
            End Get
            Set
                Me.splitShipmentPartsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("DeliveryOptionEligibilityDetails")>  _
        Public Property DeliveryOptionEligibilityDetails() As DeliveryOptionEligibilityDetail()
            Get
                Return Me.deliveryOptionEligibilityDetailsField
            End Get
            Set
                Me.deliveryOptionEligibilityDetailsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each TrackEvent becomes its own Events element. An absent list should be handled as "no
        ''' events", so iterate only after a Nothing check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Events")>  _
        Public Property Events() As TrackEvent()
            Get
                Return Me.eventsField
            End Get
            Set
                Me.eventsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups TrackDetail records with the severity, notifications and paging flags that accompany
    ''' them in a reply. It uses the same attribute set as TrackDetail, so it is serialized in the
    ''' same namespace and under the same naming rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CompletedTrackDetail
        
        ''' <summary>
        ''' Unlike TrackReply.HighestSeverity, this severity has a Specified companion. It is
        ''' written only when that flag is True, and it reports on read whether the element was
        ''' present.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        Private highestSeverityFieldSpecified As Boolean
        
        Private notificationsField() As Notification
        
        ''' <summary>
        ''' With its Specified flag, this Boolean has three observable states: absent (flag False),
        ''' present and False, and present and True. Reading only the Boolean would merge the first
        ''' two.
        ''' </summary>
        Private duplicateWaybillField As Boolean
        
        Private duplicateWaybillFieldSpecified As Boolean
        
        ''' <summary>
        ''' Works the same way as duplicateWaybillField. Treat MoreData as True only when
        ''' MoreDataSpecified is also True, because an absent element leaves the Boolean at False.
        ''' </summary>
        Private moreDataField As Boolean
        
        Private moreDataFieldSpecified As Boolean
        
        Private pagingTokenField As String
        
        ''' <summary>
        ''' The count is kept as text and is never compared with trackDetailsField. It can therefore
        ''' disagree with the actual array length, for example "5" alongside an array of 3, and code
        ''' that iterates should use the array itself.
        ''' </summary>
        Private trackDetailsCountField As String
        
        Private trackDetailsField() As TrackDetail
        
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HighestSeveritySpecified() As Boolean
            Get
                Return Me.highestSeverityFieldSpecified
            End Get
            Set
                Me.highestSeverityFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
            End Set
        End Property
        
        Public Property DuplicateWaybill() As Boolean
            Get
                Return Me.duplicateWaybillField
            End Get
            Set
                Me.duplicateWaybillField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DuplicateWaybillSpecified() As Boolean
            Get
                Return Me.duplicateWaybillFieldSpecified
            End Get
            Set
                Me.duplicateWaybillFieldSpecified = value
            End Set
        End Property
        
        Public Property MoreData() As Boolean
            Get
                Return Me.moreDataField
            End Get
            Set
                Me.moreDataField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MoreDataSpecified() As Boolean
            Get
                Return Me.moreDataFieldSpecified
            End Get
            Set
                Me.moreDataFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as an opaque string. Nothing in these classes copies it into
        ''' PagingDetail.PagingToken, so any loop that fetches further pages must transfer the value
        ''' itself.
        ''' </summary>
        Public Property PagingToken() As String
            Get
                Return Me.pagingTokenField
            End Get
            Set
                Me.pagingTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(dataType:="nonNegativeInteger")>  _
        Public Property TrackDetailsCount() As String
            Get
                Return Me.trackDetailsCountField
            End Get
            Set
                Me.trackDetailsCountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("TrackDetails")>  _
        Public Property TrackDetails() As TrackDetail()
            Get
                Return Me.trackDetailsField
            End Get
            Set
                Me.trackDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The top-level reply shape. It holds overall severity and notifications, echoes the
    ''' transaction and version objects, and carries the CompletedTrackDetails array that leads down
    ''' to the per-package TrackDetail records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TrackReply
        
        ''' <summary>
        ''' There is no Specified companion here. The serializer therefore always writes this enum,
        ''' and a reply that omits it leaves the field at the enum's first member, which cannot be
        ''' told apart from that value actually being sent.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private completedTrackDetailsField() As CompletedTrackDetail
        
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reply-level notifications are stored separately from the Notifications inside each
        ''' CompletedTrackDetail and the single Notification on each TrackDetail. No code here
        ''' merges or copies between those levels.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
            End Set
        End Property
        
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each CompletedTrackDetail becomes its own element. The nesting is reply to completed
        ''' details to TrackDetails to Events, and any of those arrays may be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CompletedTrackDetails")>  _
        Public Property CompletedTrackDetails() As CompletedTrackDetail()
            Get
                Return Me.completedTrackDetailsField
            End Get
            Set
                Me.completedTrackDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A small holder pairing a paging token with a page size. It is referenced from
    ''' TrackSelectionDetail.PagingDetail and carries no logic of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class PagingDetail
        
        Private pagingTokenField As String
        
        ''' <summary>
        ''' The page size is text under the non-negative integer schema type, so "0" is
        ''' schema-valid. Nothing here checks how the page size is used or rejects particular
        ''' values.
        ''' </summary>
        Private numberOfResultsPerPageField As String
        
        Public Property PagingToken() As String
            Get
                Return Me.pagingTokenField
            End Get
            Set
                Me.pagingTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(dataType:="nonNegativeInteger")>  _
        Public Property NumberOfResultsPerPage() As String
            Get
                Return Me.numberOfResultsPerPageField
            End Get
            Set
                Me.numberOfResultsPerPageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one package to look up. It combines an identifier, optional carrier and company
    ''' enums with Specified flags, an optional ship-date range, account and destination hints,
    ''' paging, and a per-selection timeout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TrackSelectionDetail
        
        Private carrierCodeField As CarrierCodeType
        
        Private carrierCodeFieldSpecified As Boolean
        
        Private operatingCompanyField As OperatingCompanyType
        
        Private operatingCompanyFieldSpecified As Boolean
        
        ''' <summary>
        ''' The main identifier object for the lookup. Nothing here makes it mandatory, so a
        ''' selection with it left Nothing still serializes; the element is simply omitted.
        ''' </summary>
        Private packageIdentifierField As TrackPackageIdentifier
        
        Private trackingNumberUniqueIdentifierField As String
        
        ''' <summary>
        ''' The begin and end bounds are independent Date-plus-flag pairs. Either can be sent alone,
        ''' and no code checks that the begin date falls on or before the end date.
        ''' </summary>
        Private shipDateRangeBeginField As Date
        
        Private shipDateRangeBeginFieldSpecified As Boolean
        
        Private shipDateRangeEndField As Date
        
        Private shipDateRangeEndFieldSpecified As Boolean
        
        Private shipmentAccountNumberField As String
        
        Private secureSpodAccountField As String
        
        Private destinationField As Address
        
        Private pagingDetailField As PagingDetail
        
        Private customerSpecifiedTimeOutValueInMillisecondsField As String
        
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
        
        Public Property OperatingCompany() As OperatingCompanyType
            Get
                Return Me.operatingCompanyField
            End Get
            Set
                Me.operatingCompanyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OperatingCompanySpecified() As Boolean
            Get
                Return Me.operatingCompanyFieldSpecified
            End Get
            Set
                Me.operatingCompanyFieldSpecified = value
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' The date data type writes only the calendar day in yyyy-MM-dd form. A value carrying a
        ''' time of day is written as that day with the time dropped, and a date read back has a
        ''' midnight time component.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(dataType:="date")>  _
        Public Property ShipDateRangeBegin() As Date
            Get
                Return Me.shipDateRangeBeginField
            End Get
            Set
                Me.shipDateRangeBeginField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipDateRangeBeginSpecified() As Boolean
            Get
                Return Me.shipDateRangeBeginFieldSpecified
            End Get
            Set
                Me.shipDateRangeBeginFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Treated the same way as ShipDateRangeBegin. It is sent only when
        ''' ShipDateRangeEndSpecified is True, whatever value the field holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(dataType:="date")>  _
        Public Property ShipDateRangeEnd() As Date
            Get
                Return Me.shipDateRangeEndField
            End Get
            Set
                Me.shipDateRangeEndField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipDateRangeEndSpecified() As Boolean
            Get
                Return Me.shipDateRangeEndFieldSpecified
            End Get
            Set
                Me.shipDateRangeEndFieldSpecified = value
            End Set
        End Property
        
        Public Property ShipmentAccountNumber() As String
            Get
                Return Me.shipmentAccountNumberField
            End Get
            Set
                Me.shipmentAccountNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text passed through unchanged, with no checks on format or length.
        ''' </summary>
        Public Property SecureSpodAccount() As String
            Get
                Return Me.secureSpodAccountField
            End Get
            Set
                Me.secureSpodAccountField = value
            End Set
        End Property
        
        Public Property Destination() As Address
            Get
                Return Me.destinationField
            End Get
            Set
                Me.destinationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property shares the name of the PagingDetail type it returns. Inside this class an
        ''' unqualified PagingDetail therefore refers to the property, which matters when adding
        ''' code that needs the type.
        ''' </summary>
        Public Property PagingDetail() As PagingDetail
            Get
                Return Me.pagingDetailField
            End Get
            Set
                Me.pagingDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The timeout is held as milliseconds in text form. For example, "30000" means 30 seconds
        ''' once parsed. Nothing in this class enforces a range or relates it to
        ''' TrackRequest.TransactionTimeOutValueInMilliseconds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(dataType:="nonNegativeInteger")>  _
        Public Property CustomerSpecifiedTimeOutValueInMilliseconds() As String
            Get
                Return Me.customerSpecifiedTimeOutValueInMillisecondsField
            End Get
            Set
                Me.customerSpecifiedTimeOutValueInMillisecondsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The top-level request shape. It bundles authentication, client, transaction and version
    ''' details with the array of TrackSelectionDetail entries and optional processing options, and
    ''' it is the object handed to the serializer when a request is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TrackRequest
        
        ''' <summary>
        ''' Holds the authentication detail object by reference. Because the class is Serializable
        ''' and the getter returns the stored instance, serializing or copying the request also
        ''' carries this object along with it.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private selectionDetailsField() As TrackSelectionDetail
        
        ''' <summary>
        ''' A request-wide timeout in milliseconds, kept as text. For example, "5000" parses to 5
        ''' seconds. It is stored independently of each selection's own timeout value.
        ''' </summary>
        Private transactionTimeOutValueInMillisecondsField As String
        
        Private processingOptionsField() As TrackRequestProcessingOptionType
        
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set
                Me.webAuthenticationDetailField = value
            End Set
        End Property
        
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set
                Me.clientDetailField = value
            End Set
        End Property
        
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each TrackSelectionDetail becomes its own SelectionDetails element. Several packages can
        ''' therefore be looked up in one request, and a Nothing or empty array writes no selections
        ''' at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SelectionDetails")>  _
        Public Property SelectionDetails() As TrackSelectionDetail()
            Get
                Return Me.selectionDetailsField
            End Get
            Set
                Me.selectionDetailsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(dataType:="nonNegativeInteger")>  _
        Public Property TransactionTimeOutValueInMilliseconds() As String
            Get
                Return Me.transactionTimeOutValueInMillisecondsField
            End Get
            Set
                Me.transactionTimeOutValueInMillisecondsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each option is written as a separate ProcessingOptions element. Because this is an array
        ''' of enums, there is no Specified flag, and Nothing simply omits the elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ProcessingOptions")>  _
        Public Property ProcessingOptions() As TrackRequestProcessingOptionType()
            Get
                Return Me.processingOptionsField
            End Get
            Set
                Me.processingOptionsField = value
            End Set
        End Property
    End Class
    
End Namespace
