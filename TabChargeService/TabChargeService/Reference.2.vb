' Defines the XML data classes for a tab charge document, the message contracts that carry those
' classes in SOAP messages, and a client proxy for the three service operations. Every data class
' stores a value in its setter and then raises PropertyChanged with the property's name, so bound
' listeners see each assignment. TabChargeDocument inherits MessageDocumentType, so its XML
' attributes and its change notification come from the base class. Each client operation exists in
' two forms: a message-contract method that forwards to the channel, and a convenience overload
' that builds that message, calls through the interface and unpacks the reply.
Option Strict On
Option Explicit On



    ''' <summary>
    ''' Holds one ID string written as a child element in the namespace named by XmlType;
    ''' Serializable also allows runtime serialization, and DebuggerStepThrough makes the debugger
    ''' step over its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
    Public Class ProsecutingAgencyORIType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing until ID is set; XmlSerializer omits the ID element while it is Nothing,
        ''' because the element is not marked nullable.
        ''' </summary>
        Private idField As String

        ''' <summary>
        ''' Order is set on every element of a type that uses it, and XmlSerializer then writes and
        ''' expects the elements in ascending Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads ID
                ' already sees the new value.
                Me.idField = value
                ' Raised on every assignment, including one that stores a value equal to the old
                ' one.
                Me.RaisePropertyChanged("ID")
            End Set
        End Property

        ''' <summary>
        ''' Declared as the INotifyPropertyChanged member, so binding code that holds only the
        ''' interface still receives notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters need no null check; the
        ''' sender is always this instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same shape as ProsecutingAgencyORIType; it is also sent as a SOAP header in the pull reply
    ''' and handed back through a ByRef parameter of the pull overload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
    Public Class SubmittingAgencyORIType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private idField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same single-ID shape; besides being the first element of TabChargeDocument, it travels as a
    ''' SOAP header in the pull reply and is the return value of the pull convenience overload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
    Public Class EFileIDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private idField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Base for documents that carry a schema version and a production time as XML attributes
    ''' rather than elements, and it supplies the RaisePropertyChanged that subclasses call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
    Public Class MessageDocumentType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Written as an attribute only when not Nothing.
        ''' </summary>
        Private schemaVersionField As String

        ''' <summary>
        ''' Date is a value type and cannot be Nothing, so presence in the XML is tracked by the
        ''' Specified flag below instead.
        ''' </summary>
        Private messageProducedDateTimeField As Date

        ''' <summary>
        ''' XmlSerializer reads this by name: the messageProducedDateTime attribute is written only
        ''' when the flag is True, and reading XML that contains the attribute sets it to True.
        ''' </summary>
        Private messageProducedDateTimeFieldSpecified As Boolean

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property schemaVersion() As String
            Get
                Return Me.schemaVersionField
            End Get
            Set
                Me.schemaVersionField = value
                Me.RaisePropertyChanged("schemaVersion")
            End Set
        End Property

        ''' <summary>
        ''' Setting this alone does not put it in the XML: assign a time but leave
        ''' messageProducedDateTimeSpecified False and the attribute is left out; set both and it is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property messageProducedDateTime() As Date
            Get
                Return Me.messageProducedDateTimeField
            End Get
            Set
                Me.messageProducedDateTimeField = value
                Me.RaisePropertyChanged("messageProducedDateTime")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML while XmlSerializer still uses it to
        ''' decide whether the time attribute is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property messageProducedDateTimeSpecified() As Boolean
            Get
                Return Me.messageProducedDateTimeFieldSpecified
            End Get
            Set
                Me.messageProducedDateTimeFieldSpecified = value
                Me.RaisePropertyChanged("messageProducedDateTimeSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so TabChargeDocument can raise the inherited event from its own setters; a
        ''' derived class cannot raise a base class event directly.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' AnonymousType marks its schema type as declared inline within its element rather than as a
    ''' named type; the base class contributes the two attributes, and the child elements follow in
    ''' Order 0 to 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
    Public Class TabChargeDocument
        Inherits MessageDocumentType

        ''' <summary>
        ''' Each reference field stays Nothing until set, and a Nothing element is simply left out
        ''' of the XML.
        ''' </summary>
        Private eFileIDField As EFileIDType

        Private submittingAgencyORIField As SubmittingAgencyORIType

        Private filingField As TabChargeDocumentFiling

        Private defendantField As DefendantType

        ''' <summary>
        ''' An array so that any number of charges can be held; it stays Nothing until a caller or
        ''' the deserializer assigns one.
        ''' </summary>
        Private chargeField() As TabChargeChargeType

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property EFileID() As EFileIDType
            Get
                Return Me.eFileIDField
            End Get
            Set
                Me.eFileIDField = value
                Me.RaisePropertyChanged("EFileID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property SubmittingAgencyORI() As SubmittingAgencyORIType
            Get
                Return Me.submittingAgencyORIField
            End Get
            Set
                Me.submittingAgencyORIField = value
                Me.RaisePropertyChanged("SubmittingAgencyORI")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Filing() As TabChargeDocumentFiling
            Get
                Return Me.filingField
            End Get
            Set
                Me.filingField = value
                Me.RaisePropertyChanged("Filing")
            End Set
        End Property

        ''' <summary>
        ''' The setter calls RaisePropertyChanged inherited from MessageDocumentType, so listeners
        ''' attached through the base event see these changes too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Defendant() As DefendantType
            Get
                Return Me.defendantField
            End Get
            Set
                Me.defendantField = value
                Me.RaisePropertyChanged("Defendant")
            End Set
        End Property

        ''' <summary>
        ''' Naming the element on an array makes each item a repeated Charge sibling with no wrapper
        ''' element; a Nothing or empty array writes no Charge elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Charge", Order:=4)>  _
        Public Property Charge() As TabChargeChargeType()
            Get
                Return Me.chargeField
            End Get
            Set
                ' Only replacing the whole array raises the event; changing an item in place
                ' raises nothing from this class.
                Me.chargeField = value
                Me.RaisePropertyChanged("Charge")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Filing section of the document: agency identifiers, any number of other agency numbers, and
    ''' two Boolean indicators, in Order 0 to 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
    Public Class TabChargeDocumentFiling
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private prosecutingAgencyORIField As ProsecutingAgencyORIType

        Private courtJurisdictionORIField As CourtJurisdictionORIType

        ''' <summary>
        ''' Serialized like Charge: each item becomes its own OtherAgencyNumber element with no
        ''' wrapper.
        ''' </summary>
        Private otherAgencyNumberField() As OtherAgencyNumberType

        ''' <summary>
        ''' Neither Boolean has a Specified companion, so both indicators are always written, as
        ''' false when never set.
        ''' </summary>
        Private fingerPrintedIndicatorField As Boolean

        Private fingerprintsNeededIndicatorField As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ProsecutingAgencyORI() As ProsecutingAgencyORIType
            Get
                Return Me.prosecutingAgencyORIField
            End Get
            Set
                Me.prosecutingAgencyORIField = value
                Me.RaisePropertyChanged("ProsecutingAgencyORI")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property CourtJurisdictionORI() As CourtJurisdictionORIType
            Get
                Return Me.courtJurisdictionORIField
            End Get
            Set
                Me.courtJurisdictionORIField = value
                Me.RaisePropertyChanged("CourtJurisdictionORI")
            End Set
        End Property

        ''' <summary>
        ''' Assigning a new array raises the event; editing items in place does not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OtherAgencyNumber", Order:=2)>  _
        Public Property OtherAgencyNumber() As OtherAgencyNumberType()
            Get
                Return Me.otherAgencyNumberField
            End Get
            Set
                Me.otherAgencyNumberField = value
                Me.RaisePropertyChanged("OtherAgencyNumber")
            End Set
        End Property

        ''' <summary>
        ''' Elements follow the declared Order, so the indicators come after the agency numbers in
        ''' the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property FingerPrintedIndicator() As Boolean
            Get
                Return Me.fingerPrintedIndicatorField
            End Get
            Set
                Me.fingerPrintedIndicatorField = value
                Me.RaisePropertyChanged("FingerPrintedIndicator")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property FingerprintsNeededIndicator() As Boolean
            Get
                Return Me.fingerprintsNeededIndicatorField
            End Get
            Set
                Me.fingerprintsNeededIndicatorField = value
                Me.RaisePropertyChanged("FingerprintsNeededIndicator")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for the submit operation; IsWrapped False places the body member directly in
    ''' the SOAP body with no wrapper element, while the two MessageHeader fields travel as SOAP
    ''' headers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class TabChargeDocumentMessage_3_3

        ''' <summary>
        ''' Header fields are plain public fields, and WCF serializes them into the SOAP header in
        ''' the namespace given here.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.judiciary.example/IS/02/")>  _
        Public HoldResponse As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.HoldResponse

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.judiciary.example/IS/02/")>  _
        Public ResponseTo As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ResponseTo

        ''' <summary>
        ''' Order 0 makes this the only and first body part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3", Order:=0)>  _
        Public TabChargeDocument As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocument

        ''' <summary>
        ''' WCF needs a parameterless constructor to create the message when reading it; the
        ''' convenience overload in the client also uses it before filling the fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the three references as given, so later changes to the passed objects are seen in
        ''' the message.
        ''' </summary>
        Public Sub New(ByVal HoldResponse As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.HoldResponse, ByVal ResponseTo As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ResponseTo, ByVal TabChargeDocument As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocument)
            MyBase.New
            Me.HoldResponse = HoldResponse
            Me.ResponseTo = ResponseTo
            Me.TabChargeDocument = TabChargeDocument
        End Sub
    End Class

    ''' <summary>
    ''' Reply to the submit operation; its single unwrapped body member is the Boolean that the
    ''' convenience overload returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class TabChargeDocumentMessageReceivedMessage_3_3

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/IS/02/", Order:=0)>  _
        Public MessageReceived As Boolean

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Sets only the Boolean; the parameterless form leaves it False.
        ''' </summary>
        Public Sub New(ByVal MessageReceived As Boolean)
            MyBase.New
            Me.MessageReceived = MessageReceived
        End Sub
    End Class

    ''' <summary>
    ''' Request for pulling a held response; carries only the PullRequest body part, with no
    ''' headers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class TabChargeDocumentResponsePullRequestMessage_3_3

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/IS/02/", Order:=0)>  _
        Public PullRequest As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.PullRequestXml

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal PullRequest As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.PullRequestXml)
            MyBase.New
            Me.PullRequest = PullRequest
        End Sub
    End Class

    ''' <summary>
    ''' Reply to the pull: EFileID and SubmittingAgencyORI come back as SOAP headers in the document
    ''' namespace and PullReply as the unwrapped body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class TabChargeDocumentResponsePullReplyMessage_3_3

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
        Public EFileID As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.EFileIDType

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
        Public SubmittingAgencyORI As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.SubmittingAgencyORIType

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/IS/02/", Order:=0)>  _
        Public PullReply As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.PullReplyXml

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the three values as given; the pull convenience overload splits them back out to
        ''' its caller.
        ''' </summary>
        Public Sub New(ByVal EFileID As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.EFileIDType, ByVal SubmittingAgencyORI As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.SubmittingAgencyORIType, ByVal PullReply As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.PullReplyXml)
            MyBase.New
            Me.EFileID = EFileID
            Me.SubmittingAgencyORI = SubmittingAgencyORI
            Me.PullReply = PullReply
        End Sub
    End Class

    ''' <summary>
    ''' Request for releasing a held response; one body part, no headers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class TabChargeDocumentResponseReleaseRequestMessage_3_3

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/IS/02/", Order:=0)>  _
        Public ReleaseRequest As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ReleaseRequestXml

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal ReleaseRequest As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ReleaseRequestXml)
            MyBase.New
            Me.ReleaseRequest = ReleaseRequest
        End Sub
    End Class

    ''' <summary>
    ''' Reply to the release; one body part, which the release convenience overload returns as its
    ''' result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class TabChargeDocumentResponseReleaseReplyMessage_3_3

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/IS/02/", Order:=0)>  _
        Public ReleaseReply As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ReleaseReplyXml

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal ReleaseReply As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ReleaseReplyXml)
            MyBase.New
            Me.ReleaseReply = ReleaseReply
        End Sub
    End Class

    ''' <summary>
    ''' Proxy over the ITabChargeService_3_3 contract; ClientBase builds the channel from a named
    ''' endpoint configuration or from an explicit binding and address, and every call in this class
    ''' ends in MyBase.Channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TabChargeService_3_3Client
        Inherits System.ServiceModel.ClientBase(Of Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ITabChargeService_3_3)
        Implements Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ITabChargeService_3_3

        ''' <summary>
        ''' Takes the client endpoint for this contract from the application configuration file.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named endpoint configuration but replaces its address with the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Uses no configuration file at all; the binding and address fully describe the endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Interface implementation that passes the whole message contract straight to the channel;
        ''' EditorBrowsable Advanced hides it from default code completion so the convenience form
        ''' below is offered first.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SubmitTabChargeDocument(ByVal request As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentMessage_3_3) As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentMessageReceivedMessage_3_3 Implements Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ITabChargeService_3_3.SubmitTabChargeDocument
            Return MyBase.Channel.SubmitTabChargeDocument(request)
        End Function

        ''' <summary>
        ''' Wraps three arguments into the message and returns only the reply flag: passing a hold
        ''' value, a response target and a document sends one message with those two headers and
        ''' that body, and a reply whose MessageReceived is True makes this return True.
        ''' </summary>
        Public Function SubmitTabChargeDocument(ByVal HoldResponse As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.HoldResponse, ByVal ResponseTo As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ResponseTo, ByVal TabChargeDocument As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocument) As Boolean
            Dim inValue As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentMessage_3_3 = New Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentMessage_3_3()
            inValue.HoldResponse = HoldResponse
            inValue.ResponseTo = ResponseTo
            inValue.TabChargeDocument = TabChargeDocument
            ' The cast routes the call to the interface implementation above, which forwards it to
            ' the channel; any fault or communication exception from the channel reaches the
            ' caller unchanged.
            Dim retVal As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentMessageReceivedMessage_3_3 = CType(Me,Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ITabChargeService_3_3).SubmitTabChargeDocument(inValue)
            Return retVal.MessageReceived
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PullHeldTabChargeDocumentResponse(ByVal request As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentResponsePullRequestMessage_3_3) As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentResponsePullReplyMessage_3_3 Implements Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ITabChargeService_3_3.PullHeldTabChargeDocumentResponse
            Return MyBase.Channel.PullHeldTabChargeDocumentResponse(request)
        End Function

        ''' <summary>
        ''' Unpacks the three-part reply: EFileID becomes the return value, while
        ''' SubmittingAgencyORI and PullReply come back through ByRef parameters marked Out, whose
        ''' incoming values are never read.
        ''' </summary>
        Public Function PullHeldTabChargeDocumentResponse(ByVal PullRequest As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.PullRequestXml, <System.Runtime.InteropServices.OutAttribute()> ByRef SubmittingAgencyORI As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.SubmittingAgencyORIType, <System.Runtime.InteropServices.OutAttribute()> ByRef PullReply As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.PullReplyXml) As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.EFileIDType
            Dim inValue As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentResponsePullRequestMessage_3_3 = New Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentResponsePullRequestMessage_3_3()
            inValue.PullRequest = PullRequest
            ' The cast routes the call to the message-contract implementation, which forwards it
            ' to the channel.
            Dim retVal As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentResponsePullReplyMessage_3_3 = CType(Me,Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ITabChargeService_3_3).PullHeldTabChargeDocumentResponse(inValue)
            ' Both ByRef values are assigned only after the call returns; if it throws, they keep
            ' whatever the caller passed in.
            SubmittingAgencyORI = retVal.SubmittingAgencyORI
            PullReply = retVal.PullReply
            Return retVal.EFileID
        End Function

        ''' <summary>
        ''' Implements the interface member ReleaseHeldTabChargeDocumentResponse under a longer
        ''' class name; callers holding the interface reach it by the interface name, while on the
        ''' class that name belongs to the convenience form below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TabChargeService_ITabChargeService_3_3_ReleaseHeldTabChargeDocumentResponse(ByVal request As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentResponseReleaseRequestMessage_3_3) As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentResponseReleaseReplyMessage_3_3 Implements Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ITabChargeService_3_3.ReleaseHeldTabChargeDocumentResponse
            Return MyBase.Channel.ReleaseHeldTabChargeDocumentResponse(request)
        End Function

        ''' <summary>
        ''' Builds the release message from one argument and returns only the reply's body part.
        ''' </summary>
        Public Function ReleaseHeldTabChargeDocumentResponse(ByVal ReleaseRequest As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ReleaseRequestXml) As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ReleaseReplyXml
            Dim inValue As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentResponseReleaseRequestMessage_3_3 = New Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentResponseReleaseRequestMessage_3_3()
            inValue.ReleaseRequest = ReleaseRequest
            ' The cast reaches the implementation above, which forwards the message to the
            ' channel; the ReleaseReply it returns is handed back unchanged.
            Dim retVal As Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.TabChargeDocumentResponseReleaseReplyMessage_3_3 = CType(Me,Global.Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService.ITabChargeService_3_3).ReleaseHeldTabChargeDocumentResponse(inValue)
            Return retVal.ReleaseReply
        End Function
    End Class
