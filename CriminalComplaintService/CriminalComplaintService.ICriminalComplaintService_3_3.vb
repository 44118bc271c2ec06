' Holds the complaint data classes, the SOAP message wrappers for each operation, and the client
' proxy that sends them. The data classes keep each value in a private field and raise
' PropertyChanged from every setter, and XmlElement orders fix their element sequence. Each
' message class puts some members in SOAP headers and one member in the body, without a wrapper.
' The client offers two calls per operation: one takes the message class and forwards it to the
' channel, and a flattened one builds the message, calls through the interface, and unpacks the
' reply members.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Xml.Serialization


''' <summary>
''' Filing section of a complaint document. Its type is anonymous in XML, so it appears only as the
''' content of its parent element. The Order values 0 to 5 fix the element sequence that the
''' serializer writes and expects when reading.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CriminalComplaintDocumentFiling
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields hold the values directly; the properties add only change notification on top
    ''' of them.
    ''' </summary>
    Private prosecutingAgencyORIField As ProsecutingAgencyORIType
    
    ''' <summary>
    ''' This is a value type, so when unset it holds ComplaintSummons, its zero member, and
    ''' serializes as Complaint--Summons until assigned.
    ''' </summary>
    Private complaintTypeTextField As CriminalComplaintDocumentFilingComplaintTypeText
    
    Private courtJurisdictionORIField As CourtJurisdictionORIType
    
    ''' <summary>
    ''' Null by default; a null or empty array writes no OtherAgencyNumber elements.
    ''' </summary>
    Private otherAgencyNumberField() As OtherAgencyNumberType
    
    ''' <summary>
    ''' Neither Boolean has a Specified companion, so both indicators are always written, as false
    ''' when never set.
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
    Public Property ComplaintTypeText() As CriminalComplaintDocumentFilingComplaintTypeText
        Get
            Return Me.complaintTypeTextField
        End Get
        Set
            Me.complaintTypeTextField = value
            Me.RaisePropertyChanged("ComplaintTypeText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
    ''' An array with ElementName and no XmlArray attribute writes each item as a repeated
    ''' OtherAgencyNumber element directly inside the filing. For example, two items give two
    ''' sibling elements, with no wrapping list element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3, ElementName:="OtherAgencyNumber")>  _
    Public Property OtherAgencyNumber() As OtherAgencyNumberType()
        Get
            Return Me.otherAgencyNumberField
        End Get
        Set
            ' Stores the caller's array reference as is, so changing items in that array later
            ' changes what is serialized without raising PropertyChanged.
            Me.otherAgencyNumberField = value
            Me.RaisePropertyChanged("OtherAgencyNumber")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property FingerPrintedIndicator() As Boolean
        Get
            Return Me.fingerPrintedIndicatorField
        End Get
        Set
            Me.fingerPrintedIndicatorField = value
            Me.RaisePropertyChanged("FingerPrintedIndicator")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property FingerprintsNeededIndicator() As Boolean
        Get
            Return Me.fingerprintsNeededIndicatorField
        End Get
        Set
            Me.fingerprintsNeededIndicatorField = value
            Me.RaisePropertyChanged("FingerprintsNeededIndicator")
        End Set
    End Property
    
    ''' <summary>
    ''' Setters raise this on every assignment, even when the new value equals the old one. The
    ''' argument is the property name as a string literal, so renaming a property means changing its
    ''' literal too.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters work without any subscriber.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Prosecutor section, carrying only the attorney bar number; it follows the same field, property
''' and notification pattern as the filing class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CriminalComplaintDocumentProsecutor
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attorneyBarNumberField As AttorneyBarNumberType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property AttorneyBarNumber() As AttorneyBarNumberType
        Get
            Return Me.attorneyBarNumberField
        End Get
        Set
            Me.attorneyBarNumberField = value
            Me.RaisePropertyChanged("AttorneyBarNumber")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for the submit operation. IsWrapped false puts the document directly in the SOAP
''' body, with no operation wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CriminalComplaintDocumentMessage_3_3
    
    ''' <summary>
    ''' HoldResponse and ResponseTo travel as SOAP headers, in a different namespace from the
    ''' document in the body.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/")>  _
    Public HoldResponse As HoldResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/")>  _
    Public ResponseTo As ResponseTo
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", Order:=0)>  _
    Public CriminalComplaintDocument As CriminalComplaintDocument
    
    ''' <summary>
    ''' The parameterless constructor serves the serializer; the three-argument one sets the same
    ''' members in one step.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal HoldResponse As HoldResponse, ByVal ResponseTo As ResponseTo, ByVal CriminalComplaintDocument As CriminalComplaintDocument)
        MyBase.New
        Me.HoldResponse = HoldResponse
        Me.ResponseTo = ResponseTo
        Me.CriminalComplaintDocument = CriminalComplaintDocument
    End Sub
End Class

''' <summary>
''' Reply of the submit operation: a single Boolean body member, which the flattened client call
''' returns directly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CriminalComplaintDocumentMessageReceivedMessage_3_3
    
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
''' Request for pulling a held response; its only content is the PullRequest body member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CriminalComplaintDocumentResponsePullRequestMessage_3_3
    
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
''' In the pull reply, EFileID and SubmittingAgencyORI arrive as SOAP headers and PullReply arrives
''' as the body. That is why the flattened client call returns one header and hands the other two
''' back through out parameters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CriminalComplaintDocumentResponsePullReplyMessage_3_3
    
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
''' The release request and reply each wrap one body member, so their flattened client call takes
''' and returns that member alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CriminalComplaintDocumentResponseReleaseRequestMessage_3_3
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CriminalComplaintDocumentResponseReleaseReplyMessage_3_3
    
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
''' ClientBase owns the channel and its lifetime, so callers open, close or abort through the base
''' class. Each interface method forwards to Channel unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CriminalComplaintService_3_3Client
    Inherits System.ServiceModel.ClientBase(Of CriminalComplaintService.ICriminalComplaintService_3_3)
    Implements CriminalComplaintService.ICriminalComplaintService_3_3
    
    ''' <summary>
    ''' Uses the endpoint in configuration whose contract matches ConfigurationName. The string
    ''' overloads pick a named endpoint and can override its address, and the binding overload needs
    ''' no configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SubmitCriminalComplaintDocument(ByVal request As CriminalComplaintService.CriminalComplaintDocumentMessage_3_3) As CriminalComplaintService.CriminalComplaintDocumentMessageReceivedMessage_3_3 Implements CriminalComplaintService.ICriminalComplaintService_3_3.SubmitCriminalComplaintDocument
        Return MyBase.Channel.SubmitCriminalComplaintDocument(request)
    End Function
    
    ''' <summary>
    ''' Builds the request message from the three values and calls the forwarding method above
    ''' through a cast to the contract interface. It returns only MessageReceived from the reply.
    ''' </summary>
    Public Function SubmitCriminalComplaintDocument(ByVal HoldResponse As HoldResponse, ByVal ResponseTo As ResponseTo, ByVal CriminalComplaintDocument As CriminalComplaintDocument) As Boolean
        Dim inValue As CriminalComplaintService.CriminalComplaintDocumentMessage_3_3 = New CriminalComplaintService.CriminalComplaintDocumentMessage_3_3()
        inValue.HoldResponse = HoldResponse
        inValue.ResponseTo = ResponseTo
        inValue.CriminalComplaintDocument = CriminalComplaintDocument
        ' The cast selects the Implements method, since this overload shares its name but not its
        ' signature.
        Dim retVal As CriminalComplaintService.CriminalComplaintDocumentMessageReceivedMessage_3_3 = CType(Me,CriminalComplaintService.ICriminalComplaintService_3_3).SubmitCriminalComplaintDocument(inValue)
        Return retVal.MessageReceived
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PullHeldCriminalComplaintDocumentResponse(ByVal request As CriminalComplaintService.CriminalComplaintDocumentResponsePullRequestMessage_3_3) As CriminalComplaintService.CriminalComplaintDocumentResponsePullReplyMessage_3_3 Implements CriminalComplaintService.ICriminalComplaintService_3_3.PullHeldCriminalComplaintDocumentResponse
        Return MyBase.Channel.PullHeldCriminalComplaintDocumentResponse(request)
    End Function
    
    ''' <summary>
    ''' The EFileID header is the return value. The SubmittingAgencyORI header and the PullReply
    ''' body come back through the out parameters, all set from the same reply.
    ''' </summary>
    Public Function PullHeldCriminalComplaintDocumentResponse(ByVal PullRequest As PullRequestXml, <System.Runtime.InteropServices.Out()> ByRef SubmittingAgencyORI As SubmittingAgencyORIType, <System.Runtime.InteropServices.Out()> ByRef PullReply As PullReplyXml) As EFileIDType
        Dim inValue As CriminalComplaintService.CriminalComplaintDocumentResponsePullRequestMessage_3_3 = New CriminalComplaintService.CriminalComplaintDocumentResponsePullRequestMessage_3_3()
        inValue.PullRequest = PullRequest
        Dim retVal As CriminalComplaintService.CriminalComplaintDocumentResponsePullReplyMessage_3_3 = CType(Me,CriminalComplaintService.ICriminalComplaintService_3_3).PullHeldCriminalComplaintDocumentResponse(inValue)
        SubmittingAgencyORI = retVal.SubmittingAgencyORI
        PullReply = retVal.PullReply
        Return retVal.EFileID
    End Function
    
    ''' <summary>
    ''' Implements the release operation under a longer public name, which leaves the plain name to
    ''' the one-argument overload below. Code holding the interface still calls it by the contract
    ''' name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CriminalComplaintService_ICriminalComplaintService_3_3_ReleaseHeldCriminalComplaintDocumentResponse(ByVal request As CriminalComplaintService.CriminalComplaintDocumentResponseReleaseRequestMessage_3_3) As CriminalComplaintService.CriminalComplaintDocumentResponseReleaseReplyMessage_3_3 Implements CriminalComplaintService.ICriminalComplaintService_3_3.ReleaseHeldCriminalComplaintDocumentResponse
        Return MyBase.Channel.ReleaseHeldCriminalComplaintDocumentResponse(request)
    End Function
    
    Public Function ReleaseHeldCriminalComplaintDocumentResponse(ByVal ReleaseRequest As ReleaseRequestXml) As ReleaseReplyXml
        Dim inValue As CriminalComplaintService.CriminalComplaintDocumentResponseReleaseRequestMessage_3_3 = New CriminalComplaintService.CriminalComplaintDocumentResponseReleaseRequestMessage_3_3()
        inValue.ReleaseRequest = ReleaseRequest
        ' Through the interface, this call lands on the differently named implementing method
        ' above, which forwards to the channel.
        Dim retVal As CriminalComplaintService.CriminalComplaintDocumentResponseReleaseReplyMessage_3_3 = CType(Me,CriminalComplaintService.ICriminalComplaintService_3_3).ReleaseHeldCriminalComplaintDocumentResponse(inValue)
        Return retVal.ReleaseReply
    End Function
End Class
