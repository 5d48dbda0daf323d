Imports System.Xml.Serialization

Namespace TrackAWBNo

    ''' <summary>
    ''' The tracking number that a proof-of-delivery request asks about.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class QualifiedTrackingNumber

        ''' <summary>
        ''' Nothing on a new instance; left so, the request carries a QualifiedTrackingNumber
        ''' element with no TrackingNumber inside it.
        ''' </summary>
        Private trackingNumberField As String

        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                ' value is the parameter that Visual Basic supplies to a Set block declared
                ' without a parameter list.
                Me.trackingNumberField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request for a proof-of-delivery letter, shaped like the fax request. LetterFormat is sent only
    ''' while LetterFormatSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class SignatureProofOfDeliveryLetterRequest

        ''' <summary>
        ''' Every field here starts as Nothing or, for the enum and flag, as its zero value; nothing
        ''' fills them in for the caller.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        ''' <summary>
        ''' Holds whatever VersionId is assigned; the class has no constructor that creates one, so
        ''' a new request sends no Version element until one is set.
        ''' </summary>
        Private versionField As VersionId

        Private qualifiedTrackingNumberField As QualifiedTrackingNumber

        ''' <summary>
        ''' Free text with no length check; Nothing leaves the element out.
        ''' </summary>
        Private additionalCommentsField As String

        ''' <summary>
        ''' The enum starts at its member with value 0, which is the value sent if the flag below is
        ''' turned on without choosing a format.
        ''' </summary>
        Private letterFormatField As SignatureProofOfDeliveryImageType

        ''' <summary>
        ''' False on a new instance, which keeps the zero-valued format from being sent by accident.
        ''' </summary>
        Private letterFormatFieldSpecified As Boolean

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
        ''' Declared after Version, so the serializer writes the tracking number after the version
        ''' stamp; the order follows the declarations.
        ''' </summary>
        Public Property QualifiedTrackingNumber() As QualifiedTrackingNumber
            Get
                Return Me.qualifiedTrackingNumberField
            End Get
            Set
                Me.qualifiedTrackingNumberField = value
            End Set
        End Property

        Public Property AdditionalComments() As String
            Get
                Return Me.additionalCommentsField
            End Get
            Set
                Me.additionalCommentsField = value
            End Set
        End Property

        Public Property LetterFormat() As SignatureProofOfDeliveryImageType
            Get
                Return Me.letterFormatField
            End Get
            Set
                Me.letterFormatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LetterFormatSpecified() As Boolean
            Get
                Return Me.letterFormatFieldSpecified
            End Get
            Set
                Me.letterFormatFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply to a proof-of-delivery letter request, shaped like the fax reply; Letter holds the
    ''' letter's bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class SignatureProofOfDeliveryLetterReply

        ''' <summary>
        ''' An enum with no Specified flag: if a reply lacks the element, this keeps the zero-valued
        ''' member, which looks the same as a reply that sent that member.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType

        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        Private letterField() As Byte

        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property

        ''' <summary>
        ''' Each Notification is written as its own repeated Notifications element with no wrapper
        ''' around them; the array is Nothing on a new instance, so test it before looping.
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
        ''' The bytes travel base64-encoded and are decoded here; every 3 bytes take 4 characters,
        ''' so a 30,000-byte letter arrives as 40,000 characters of text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Letter() As Byte()
            Get
                Return Me.letterField
            End Get
            Set
                Me.letterField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Declared by TrackDetail, and none of its members is used, so it holds none. The serializer
    ''' skips the elements of a reply that it does not map.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/track/v10")>  _
    Public Class TrackEvent
    End Class

    ''' <summary>
    ''' The serializer matches element text to member names, so text other than OTHER cannot be read
    ''' into this enum and makes deserialization fail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.225"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/track/v10")>  _
    Public Enum TrackDeliveryLocationType
        
        ''' <summary>
        ''' The only member, and value 0, so it is also the default of any field of this type.
        ''' </summary>
        OTHER
    End Enum

    ''' <summary>
    ''' Carries the outcome of an asynchronous proof-of-delivery letter call: the results array,
    ''' plus any error, cancellation flag and caller state passed to the base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class retrieveSignatureProofOfDeliveryLetterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the array as passed in; index 0 is the reply.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly creates these, handing over the results from the
        ''' completed call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SignatureProofOfDeliveryLetterReply
            Get
                ' Throws before the array is touched: InvalidOperationException if the call was
                ' cancelled, or a TargetInvocationException wrapping the error if it failed; only
                ' a successful call reaches the cast.
                Me.RaiseExceptionIfNecessary()
                ' The cast must name the reply type this call returns; a different type in slot 0
                ' throws InvalidCastException.
                Return CType(Me.results(0), SignatureProofOfDeliveryLetterReply)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape as the letter event arguments, for the track call; only the reply type in Result
    ''' differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class trackCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As TrackReply
            Get
                Me.RaiseExceptionIfNecessary()
                ' Reached only after the check above, so a failed or cancelled track call never
                ' returns a reply here.
                Return CType(Me.results(0), TrackReply)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same pattern again, for the fax call; Result casts slot 0 to the fax reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendSignatureProofOfDeliveryFaxCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SignatureProofOfDeliveryFaxReply
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), SignatureProofOfDeliveryFaxReply)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The last of the four: identical handling, with Result cast to the send-notifications reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendNotificationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SendNotificationsReply
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), SendNotificationsReply)
            End Get
        End Property
    End Class

End Namespace
