
''' <summary>
''' Client-side SOAP proxy for a remote service with three operations: submit a document along with
''' hold and reply-routing headers, pull a held response, and release a held response. Each
''' operation pairs a request message class with a reply message class. Those classes decide which
''' fields travel as SOAP headers and which travel in the body. The interface binds each pair to its
''' action URIs and to XmlSerializer formatting. The client class offers two ways to call each
''' operation: one takes and returns whole message objects, and the other takes and returns the bare
''' fields, wrapping and unwrapping them around the first. The enums at the end are single-member
''' unit codes that XmlSerializer writes as element text.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TabChargeDocumentMessage_3_3
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/")>  _
    Public HoldResponse As HoldResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/")>  _
    Public ResponseTo As ResponseTo
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", Order:=0)>  _
    Public TabChargeDocument As TabChargeDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal HoldResponse As HoldResponse, ByVal ResponseTo As ResponseTo, ByVal TabChargeDocument As TabChargeDocument)
        MyBase.New
        Me.HoldResponse = HoldResponse
        Me.ResponseTo = ResponseTo
        Me.TabChargeDocument = TabChargeDocument
    End Sub
End Class

''' <summary>
''' Reply to a submit. Because the contract is unwrapped, the SOAP body holds just the
''' MessageReceived element and nothing around it. The field-style Submit overload reads this flag
''' and returns it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TabChargeDocumentMessageReceivedMessage_3_3
    
    ''' <summary>
    ''' Boolean is a value type, so this field can never be Nothing. An unset instance carries
    ''' False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/", Order:=0)>  _
    Public MessageReceived As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MessageReceived As Boolean)
        MyBase.New
        Me.MessageReceived = MessageReceived
    End Sub
End Class

''' <summary>
''' Request for pulling a held response. It has no headers, only the PullRequest element as its
''' single body part.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TabChargeDocumentResponsePullRequestMessage_3_3
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/", Order:=0)>  _
    Public PullRequest As PullRequestXml
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PullRequest As PullRequestXml)
        MyBase.New
        Me.PullRequest = PullRequest
    End Sub
End Class

''' <summary>
''' Reply to a pull. Unlike the submit request, its two headers use the same XML namespace as the
''' submitted document body, not the namespace of the hold and reply-routing headers. Both the
''' header and the body namespaces must match what the service sends, or those parts are not matched
''' to these fields.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TabChargeDocumentResponsePullReplyMessage_3_3
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
    Public EFileID As EFileIDType
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
    Public SubmittingAgencyORI As SubmittingAgencyORIType
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/", Order:=0)>  _
    Public PullReply As PullReplyXml
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal EFileID As EFileIDType, ByVal SubmittingAgencyORI As SubmittingAgencyORIType, ByVal PullReply As PullReplyXml)
        MyBase.New
        Me.EFileID = EFileID
        Me.SubmittingAgencyORI = SubmittingAgencyORI
        Me.PullReply = PullReply
    End Sub
End Class

''' <summary>
''' Request for releasing a held response. Its only content is the ReleaseRequest body element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TabChargeDocumentResponseReleaseRequestMessage_3_3
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/", Order:=0)>  _
    Public ReleaseRequest As ReleaseRequestXml
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReleaseRequest As ReleaseRequestXml)
        MyBase.New
        Me.ReleaseRequest = ReleaseRequest
    End Sub
End Class

''' <summary>
''' Reply to a release. Its only content is the ReleaseReply body element, which the field-style
''' Release overload returns directly.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TabChargeDocumentResponseReleaseReplyMessage_3_3
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/", Order:=0)>  _
    Public ReleaseReply As ReleaseReplyXml
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReleaseReply As ReleaseReplyXml)
        MyBase.New
        Me.ReleaseReply = ReleaseReply
    End Sub
End Class

''' <summary>
''' The ConfigurationName is the contract name an endpoint entry in the application configuration
''' must use. Constructors that select an endpoint by configuration look it up under this name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02", ConfigurationName:="TabChargeService.ITabChargeService_3_3")>  _
Public Interface ITabChargeService_3_3
    
    ''' <summary>
    ''' XmlSerializerFormat makes the messages go through XmlSerializer instead of the data-contract
    ''' serializer. SupportFaults extends that to fault details. The ServiceKnownType entries name
    ''' derived types the serializer must accept where a base type is declared, so a subtype such as
    ''' a driver-license ID is recognized on the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/SubmitTabChargeDocument", ReplyAction:="http://www.courts.state.mn.us/IS/02/SubmitTabChargeDocumentResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonSSNIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonFBIIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(LanguageTypeCodeTextType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType))>  _
    Function SubmitTabChargeDocument(ByVal request As TabChargeDocumentMessage_3_3) As TabChargeDocumentMessageReceivedMessage_3_3
    
    ''' <summary>
    ''' Lists the same seven known types as the submit operation, in a different order. Order does
    ''' not matter here. A type added to one operation's list is not picked up by the others.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/PullHeldTabChargeDocumentResponse", ReplyAction:="http://www.courts.state.mn.us/IS/02/PullHeldTabChargeDocumentResponseResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonFBIIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(LanguageTypeCodeTextType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonSSNIDType))>  _
    Function PullHeldTabChargeDocumentResponse(ByVal request As TabChargeDocumentResponsePullRequestMessage_3_3) As TabChargeDocumentResponsePullReplyMessage_3_3
    
    ''' <summary>
    ''' The ReplyAction is the request action with "Response" appended. Since this action already
    ''' ends in "Response", the reply action ends in "ResponseResponse".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/ReleaseHeldTabChargeDocumentResponse", ReplyAction:="http://www.courts.state.mn.us/IS/02/ReleaseHeldTabChargeDocumentResponseResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonFBIIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(LanguageTypeCodeTextType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonSSNIDType))>  _
    Function ReleaseHeldTabChargeDocumentResponse(ByVal request As TabChargeDocumentResponseReleaseRequestMessage_3_3) As TabChargeDocumentResponseReleaseReplyMessage_3_3
End Interface

''' <summary>
''' ClientBase builds and caches the channel to the endpoint. Every call below goes through
''' MyBase.Channel. As with any ClientBase, an instance should be closed or aborted when the caller
''' is done with it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class TabChargeService_3_3Client
    Inherits System.ServiceModel.ClientBase(Of ITabChargeService_3_3)
    Implements ITabChargeService_3_3
    
    ''' <summary>
    ''' Uses the endpoint entry from configuration whose contract matches the interface's
    ''' ConfigurationName.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviour settings from the named endpoint entry, but sends to
    ''' remoteAddress instead of the configured address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file. The binding passed in fully defines transport, encoding and
    ''' security for this client.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Message-level form. It forwards the whole message object to the channel, so callers can set
    ''' or read headers directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SubmitTabChargeDocument(ByVal request As TabChargeDocumentMessage_3_3) As TabChargeDocumentMessageReceivedMessage_3_3 Implements ITabChargeService_3_3.SubmitTabChargeDocument
        Return MyBase.Channel.SubmitTabChargeDocument(request)
    End Function
    
    ''' <summary>
    ''' Field-style form. It packs the three arguments into a request message, sends it, and returns
    ''' only the receipt flag. The response headers and body are not otherwise exposed.
    ''' </summary>
    Public Function SubmitTabChargeDocument(ByVal HoldResponse As HoldResponse, ByVal ResponseTo As ResponseTo, ByVal TabChargeDocument As TabChargeDocument) As Boolean
        Dim inValue As TabChargeDocumentMessage_3_3 = New TabChargeDocumentMessage_3_3()
        inValue.HoldResponse = HoldResponse
        inValue.ResponseTo = ResponseTo
        inValue.TabChargeDocument = TabChargeDocument
        ' Casting Me to the interface sends the call to the Implements method above, not back into
        ' this overload, even though both share a name.
        Dim retVal As TabChargeDocumentMessageReceivedMessage_3_3 = CType(Me,ITabChargeService_3_3).SubmitTabChargeDocument(inValue)
        Return retVal.MessageReceived
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PullHeldTabChargeDocumentResponse(ByVal request As TabChargeDocumentResponsePullRequestMessage_3_3) As TabChargeDocumentResponsePullReplyMessage_3_3 Implements ITabChargeService_3_3.PullHeldTabChargeDocumentResponse
        Return MyBase.Channel.PullHeldTabChargeDocumentResponse(request)
    End Function
    
    ''' <summary>
    ''' The reply carries three values, so the EFileID header is the return value and the other
    ''' header and the body come back through ByRef parameters. OutAttribute marks those two as
    ''' output-only for callers in other .NET languages. Their incoming values are ignored and
    ''' overwritten.
    ''' </summary>
    Public Function PullHeldTabChargeDocumentResponse(ByVal PullRequest As PullRequestXml, <System.Runtime.InteropServices.OutAttribute()> ByRef SubmittingAgencyORI As SubmittingAgencyORIType, <System.Runtime.InteropServices.OutAttribute()> ByRef PullReply As PullReplyXml) As EFileIDType
        Dim inValue As TabChargeDocumentResponsePullRequestMessage_3_3 = New TabChargeDocumentResponsePullRequestMessage_3_3()
        inValue.PullRequest = PullRequest
        Dim retVal As TabChargeDocumentResponsePullReplyMessage_3_3 = CType(Me,ITabChargeService_3_3).PullHeldTabChargeDocumentResponse(inValue)
        SubmittingAgencyORI = retVal.SubmittingAgencyORI
        PullReply = retVal.PullReply
        Return retVal.EFileID
    End Function
    
    ''' <summary>
    ''' This method satisfies the interface's release operation under a different name. The
    ''' field-style overload below reaches it only through the interface cast, not by calling it by
    ''' name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TabChargeService_ITabChargeService_3_3_ReleaseHeldTabChargeDocumentResponse(ByVal request As TabChargeDocumentResponseReleaseRequestMessage_3_3) As TabChargeDocumentResponseReleaseReplyMessage_3_3 Implements ITabChargeService_3_3.ReleaseHeldTabChargeDocumentResponse
        Return MyBase.Channel.ReleaseHeldTabChargeDocumentResponse(request)
    End Function
    
    ''' <summary>
    ''' Wraps the release request in a message, sends it through the interface, and returns just the
    ''' ReleaseReply body.
    ''' </summary>
    Public Function ReleaseHeldTabChargeDocumentResponse(ByVal ReleaseRequest As ReleaseRequestXml) As ReleaseReplyXml
        Dim inValue As TabChargeDocumentResponseReleaseRequestMessage_3_3 = New TabChargeDocumentResponseReleaseRequestMessage_3_3()
        inValue.ReleaseRequest = ReleaseRequest
        Dim retVal As TabChargeDocumentResponseReleaseReplyMessage_3_3 = CType(Me,ITabChargeService_3_3).ReleaseHeldTabChargeDocumentResponse(inValue)
        Return retVal.ReleaseReply
    End Function
End Class

''' <summary>
''' AnonymousType marks this enum as standing for a simple type declared inline in the schema, not a
''' named schema type. XmlSerializer writes the member name, here Inches, as the element or
''' attribute text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum PersonHeightMeasureTypeMeasureUnitText
    
    ''' <summary>
    ''' Inches is the only member and has value 0, so a field left at its default still serializes
    ''' as Inches.
    ''' </summary>
    Inches = 0
End Enum

''' <summary>
''' Declared inline in the schema, like the height unit above. Its single member, Pounds, is also
''' the default value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum PersonWeightMeasureTypeMeasureUnitText
    
    Pounds = 0
End Enum

''' <summary>
''' Unlike the two enums above, this one maps to a named schema type in the same namespace. It can
''' therefore be referenced by that type name elsewhere in the schema.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum WeightMeasurementUnitTextType
    
    Pounds = 0
End Enum
