Imports System.Xml.Serialization

Namespace GenerateAWBNo

    ''' <summary>
    ''' The credential pairs sent with each request, as in the track twin. Either one may be Nothing,
    ''' and the serializer then leaves that element out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class WebAuthenticationDetail

        ''' <summary>
        ''' Holds the reference that the setter is given, not a copy, so editing a credential object
        ''' after assigning it also changes any request that already holds it.
        ''' </summary>
        Private parentCredentialField As WebAuthenticationCredential

        Private userCredentialField As WebAuthenticationCredential

        ''' <summary>
        ''' No XmlElement attribute pins the name, so the property name is the element name;
        ''' renaming it renames the element the service receives.
        ''' </summary>
        Public Property ParentCredential() As WebAuthenticationCredential
            Get
                Return Me.parentCredentialField
            End Get
            Set(value As WebAuthenticationCredential)
                Me.parentCredentialField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer writes properties in the order they are declared, so UserCredential
        ''' always follows ParentCredential on the wire; reordering the two changes that order.
        ''' </summary>
        Public Property UserCredential() As WebAuthenticationCredential
            Get
                Return Me.userCredentialField
            End Get
            Set(value As WebAuthenticationCredential)
                Me.userCredentialField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Both members are strings with no checks: Nothing leaves an element out, while an empty
    ''' string is still written, as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class WebAuthenticationCredential

        Private keyField As String

        Private passwordField As String

        ''' <summary>
        ''' Any string is accepted as is; nothing trims or validates it before it is serialized.
        ''' </summary>
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set(value As String)
                Me.keyField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as ordinary element text next to Key; the setter keeps whatever string it is
        ''' given for the life of the object.
        ''' </summary>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set(value As String)
                Me.passwordField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Account and meter number sent with each request, shaped like its track twin.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ClientDetail

        ''' <summary>
        ''' Kept as a string, so leading zeros survive: an account entered as 00123 is sent as
        ''' 00123, not 123.
        ''' </summary>
        Private accountNumberField As String

        ''' <summary>
        ''' Also a string, for the same reason as the account number; the two are sent side by side,
        ''' and nothing here checks that either is set.
        ''' </summary>
        Private meterNumberField As String

        ''' <summary>
        ''' Optional in practice: left as Nothing, no IntegratorId element is written.
        ''' </summary>
        Private integratorIdField As String

        ''' <summary>
        ''' Nothing until assigned; declared last, so the serializer writes it after the account,
        ''' meter and integrator values.
        ''' </summary>
        Private localizationField As Localization

        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set(value As String)
                Me.accountNumberField = value
            End Set
        End Property

        Public Property MeterNumber() As String
            Get
                Return Me.meterNumberField
            End Get
            Set(value As String)
                Me.meterNumberField = value
            End Set
        End Property

        Public Property IntegratorId() As String
            Get
                Return Me.integratorIdField
            End Get
            Set(value As String)
                Me.integratorIdField = value
            End Set
        End Property

        ''' <summary>
        ''' The same Localization type serves ClientDetail, TransactionDetail and
        ''' EMailNotificationRecipient, so one instance can be shared among them, and a change to it
        ''' shows in every holder.
        ''' </summary>
        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set(value As Localization)
                Me.localizationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The caller's transaction id, echoed back in the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class TransactionDetail

        ''' <summary>
        ''' No format or length is imposed here; the string goes out exactly as set, and Nothing
        ''' omits the element.
        ''' </summary>
        Private customerTransactionIdField As String

        ''' <summary>
        ''' Nothing on a new instance; assign a Localization to send one with the transaction.
        ''' </summary>
        Private localizationField As Localization

        Public Property CustomerTransactionId() As String
            Get
                Return Me.customerTransactionIdField
            End Get
            Set(value As String)
                Me.customerTransactionIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Separate from the ClientDetail localization; setting one does not fill the other.
        ''' </summary>
        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set(value As Localization)
                Me.localizationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A pair of free-form codes; neither is checked against any list, and a Nothing code leaves
    ''' its element out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Localization

        Private languageCodeField As String

        Private localeCodeField As String

        ''' <summary>
        ''' Declared before LocaleCode, and the serializer keeps that order, so the language element
        ''' is written first.
        ''' </summary>
        Public Property LanguageCode() As String
            Get
                Return Me.languageCodeField
            End Get
            Set(value As String)
                Me.languageCodeField = value
            End Set
        End Property

        Public Property LocaleCode() As String
            Get
                Return Me.localeCodeField
            End Get
            Set(value As String)
                Me.localeCodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Version stamp sent with each request and returned in replies, like its track twin.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class VersionId

        ''' <summary>
        ''' Strings are reference types, so unlike the integers below this one can be set to
        ''' Nothing, which drops the ServiceId element.
        ''' </summary>
        Private serviceIdField As String

        ''' <summary>
        ''' The Integer fields have no Specified companions, so all three are always written, even
        ''' when 0.
        ''' </summary>
        Private majorField As Integer

        Private intermediateField As Integer

        Private minorField As Integer

        ''' <summary>
        ''' The constructor sets "ship" and 17.0.0, the version that the ship v17 namespace of every
        ''' type here stands for, so that a new instance can be sent as it is.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Set first so a fresh instance names the service without further code; a caller who
            ' overwrites it sends that value instead.
            Me.serviceIdField = "ship"
            ' Together these give 17.0.0: a new VersionId serializes as ServiceId ship, Major 17,
            ' Intermediate 0 and Minor 0.
            Me.majorField = 17
            Me.intermediateField = 0
            Me.minorField = 0
        End Sub

        Public Property ServiceId() As String
            Get
                Return Me.serviceIdField
            End Get
            Set(value As String)
                Me.serviceIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Any Integer is accepted; nothing stops a negative or mismatched major number from being
        ''' sent.
        ''' </summary>
        Public Property Major() As Integer
            Get
                Return Me.majorField
            End Get
            Set(value As Integer)
                Me.majorField = value
            End Set
        End Property

        Public Property Intermediate() As Integer
            Get
                Return Me.intermediateField
            End Get
            Set(value As Integer)
                Me.intermediateField = value
            End Set
        End Property

        Public Property Minor() As Integer
            Get
                Return Me.minorField
            End Get
            Set(value As Integer)
                Me.minorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A range of whole dates, as in the track twin.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class DateRange

        ''' <summary>
        ''' A Date is a value type and cannot be Nothing, so an unset Begins still holds
        ''' Date.MinValue; the Specified flag below is what keeps it off the wire.
        ''' </summary>
        Private beginsField As Date

        ''' <summary>
        ''' The serializer pairs a member named X with an XSpecified Boolean: while False, X is not
        ''' written, and when reading a reply the flag is set True only if the element appeared.
        ''' </summary>
        Private beginsFieldSpecified As Boolean

        Private endsField As Date

        Private endsFieldSpecified As Boolean

        ''' <summary>
        ''' DataType date writes only the calendar day, so the time of day is dropped; a value at
        ''' 3:45 PM goes out as that day alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property Begins() As Date
            Get
                Return Me.beginsField
            End Get
            Set(value As Date)
                Me.beginsField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself from becoming an element; it only steers whether Begins
        ''' is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BeginsSpecified() As Boolean
            Get
                Return Me.beginsFieldSpecified
            End Get
            Set(value As Boolean)
                Me.beginsFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing here checks that Ends falls on or after Begins; the two are serialized
        ''' independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property Ends() As Date
            Get
                Return Me.endsField
            End Get
            Set(value As Date)
                Me.endsField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning Ends does not set this flag, so a range set up without EndsSpecified = True
        ''' goes out with no end date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EndsSpecified() As Boolean
            Get
                Return Me.endsFieldSpecified
            End Get
            Set(value As Boolean)
                Me.endsFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One e-mail notification recipient, with the members of its track twin whose types this
    ''' namespace holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class EMailNotificationRecipient

        ''' <summary>
        ''' An enum field always holds a value, the member with value 0 by default, so only the flag
        ''' below decides whether a recipient type is sent.
        ''' </summary>
        Private eMailNotificationRecipientTypeField As EMailNotificationRecipientType

        Private eMailNotificationRecipientTypeFieldSpecified As Boolean

        Private eMailAddressField As String

        Private localizationField As Localization

        Public Property EMailNotificationRecipientType() As EMailNotificationRecipientType
            Get
                Return Me.eMailNotificationRecipientTypeField
            End Get
            Set(value As EMailNotificationRecipientType)
                Me.eMailNotificationRecipientTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be set True along with the type; left False, the recipient goes out with no type
        ''' element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EMailNotificationRecipientTypeSpecified() As Boolean
            Get
                Return Me.eMailNotificationRecipientTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.eMailNotificationRecipientTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A plain string; no address format is checked before sending.
        ''' </summary>
        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set(value As String)
                Me.eMailAddressField = value
            End Set
        End Property

        ''' <summary>
        ''' Per-recipient localization, independent of the one in ClientDetail; Nothing omits it.
        ''' </summary>
        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set(value As Localization)
                Me.localizationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Declared by the generated classes, and none of its members is used, so it holds none. The
    ''' serializer skips the elements of a reply that it does not map.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedHazardousShipmentDetail
    End Class

    ''' <summary>
    ''' Empty like the class above: when a reply carries this element the serializer builds an
    ''' instance with nothing in it, and when it does not the property stays Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomDeliveryWindowDetail
    End Class

    ''' <summary>
    ''' Holds no members, so an instance assigned to a request serializes as an empty element, while
    ''' Nothing writes no element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class EtdDetail
    End Class

    ''' <summary>
    ''' Empty as well; adding members later means declaring them in the schema's element order,
    ''' since the serializer writes them in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ExpressFreightDetail
    End Class

    ''' <summary>
    ''' No members; an element of this type in a reply is accepted but carries nothing into the
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class FreightGuaranteeDetail
    End Class

    ''' <summary>
    ''' No members; any child elements of this type in a reply are read past and lost.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class FreightShipmentDetail
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class HomeDeliveryPremiumDetail
    End Class

    ''' <summary>
    ''' Empty; nothing about a controlled export can be set on a request through it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class InternationalControlledExportDetail
    End Class

    ''' <summary>
    ''' Empty; a caller cannot set any of this detail from here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class InternationalTrafficInArmsRegulationsDetail
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class PendingShipmentDetail
    End Class

    ''' <summary>
    ''' No members, so no return-shipment data can be sent or read through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ReturnShipmentDetail
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShipmentDryIceDetail
    End Class

    ''' <summary>
    ''' Empty, so any rating figures a reply contains are not available through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShipmentRating
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class UploadDocumentReferenceDetail
    End Class

End Namespace
