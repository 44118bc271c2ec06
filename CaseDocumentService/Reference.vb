' Defines a client proxy and its data types for one web service operation, AddCaseDocument. A
' caller fills in an AddCaseDocument and passes it to
' CaseDocumentService_3_2Client.AddCaseDocument. That method wraps it in
' AddCaseDocumentMessage_3_2, sends it through the interface method to the WCF channel, and
' unwraps AddCaseDocumentResponseMessage_3_2 to return an AddCaseDocumentResponse. The data
' classes are shaped for XmlSerializer: Order attributes fix element sequence, value-type optional
' elements pair with a Specified flag, and every property setter raises PropertyChanged.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Holds a case event type text and a date/time. It is serialized as an anonymous nested element
''' and differs from AddCaseDocumentAttachToCaseEventNewCaseEvent only in having no comment element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AddCaseDocumentAttachToCaseEventExistingCaseEvent
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private caseEventTextField As CaseEventTypeCodeTextType
    
    Private caseEventDateTimeField As Date
    
    ''' <summary>
    ''' Date is a value type and can never be Nothing, so XmlSerializer reads this flag to decide
    ''' whether CaseEventDateTime is written. It defaults to False, so a caller who sets only
    ''' CaseEventDateTime sends no date element at all. When reading, the flag becomes True only if
    ''' the element was present.
    ''' </summary>
    Private caseEventDateTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Once one element in a class carries an Order, XmlSerializer requires every element in it to
    ''' have one. Here CaseEventText is always written before CaseEventDateTime.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CaseEventText() As CaseEventTypeCodeTextType
        Get
            Return Me.caseEventTextField
        End Get
        Set
            Me.caseEventTextField = value
            ' The event fires after the field is stored, so handlers that read the property see
            ' the new value. It fires even when the new value equals the old one.
            Me.RaisePropertyChanged("CaseEventText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CaseEventDateTime() As Date
        Get
            Return Me.caseEventDateTimeField
        End Get
        Set
            Me.caseEventDateTimeField = value
            Me.RaisePropertyChanged("CaseEventDateTime")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. It acts only as the presence switch for
    ''' CaseEventDateTime.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CaseEventDateTimeSpecified() As Boolean
        Get
            Return Me.caseEventDateTimeFieldSpecified
        End Get
        Set
            Me.caseEventDateTimeFieldSpecified = value
            Me.RaisePropertyChanged("CaseEventDateTimeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' VB's RaiseEvent does nothing when no handler is attached, so setters work on instances
    ''' nobody listens to.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries the same event text and optional date/time as the existing-event class, plus a comment
''' text at Order 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AddCaseDocumentAttachToCaseEventNewCaseEvent
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private caseEventTextField As CaseEventTypeCodeTextType
    
    Private caseEventDateTimeField As Date
    
    Private caseEventDateTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' A reference type needs no Specified flag. Leaving the comment as Nothing omits the element
    ''' from the XML.
    ''' </summary>
    Private caseEventCommentTextField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CaseEventText() As CaseEventTypeCodeTextType
        Get
            Return Me.caseEventTextField
        End Get
        Set
            Me.caseEventTextField = value
            Me.RaisePropertyChanged("CaseEventText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CaseEventDateTime() As Date
        Get
            Return Me.caseEventDateTimeField
        End Get
        Set
            Me.caseEventDateTimeField = value
            Me.RaisePropertyChanged("CaseEventDateTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CaseEventDateTimeSpecified() As Boolean
        Get
            Return Me.caseEventDateTimeFieldSpecified
        End Get
        Set
            Me.caseEventDateTimeFieldSpecified = value
            Me.RaisePropertyChanged("CaseEventDateTimeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property CaseEventCommentText() As String
        Get
            Return Me.caseEventCommentTextField
        End Get
        Set
            Me.caseEventCommentTextField = value
            Me.RaisePropertyChanged("CaseEventCommentText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Reply payload returned by the service. It has three child elements in fixed order and two XML
''' attributes, schemaVersion and messageProducedDateTime.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AddCaseDocumentResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private eFileIDField As EFileIDType
    
    Private submittingAgencyORIField As SubmittingAgencyORIType
    
    Private acceptedByCourtField As AddCaseDocumentResponseAcceptedByCourt
    
    ''' <summary>
    ''' Written as an attribute on the response element rather than as a child, so Order does not
    ''' apply to it. A Nothing value omits the attribute.
    ''' </summary>
    Private schemaVersionField As String
    
    Private messageProducedDateTimeField As Date
    
    Private messageProducedDateTimeFieldSpecified As Boolean
    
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
    Public Property AcceptedByCourt() As AddCaseDocumentResponseAcceptedByCourt
        Get
            Return Me.acceptedByCourtField
        End Get
        Set
            Me.acceptedByCourtField = value
            Me.RaisePropertyChanged("AcceptedByCourt")
        End Set
    End Property
    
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
    ''' Emitted only when messageProducedDateTimeSpecified is True. For example, a reply without
    ''' this attribute deserializes with the default Date value and the flag False, so check the
    ''' flag before using the date.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Gives the court acceptance details. It holds a list of typed identifiers followed by the
''' acceptance date.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AddCaseDocumentResponseAcceptedByCourt
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each array entry's element name is chosen from its runtime type by the attributes on Items.
    ''' Any other type fails serialization.
    ''' </summary>
    Private itemsField() As Object
    
    Private acceptedDateField As Date
    
    ''' <summary>
    ''' Example: Items = {an EFileIDType, a CourtFileNumberType} writes a CorrelationEFileID element
    ''' and then a CourtFileNumber element. All three mappings share Order 0, so the entries come
    ''' out together in array order, ahead of AcceptedDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CitationNumber", GetType(AddCaseDocumentResponseAcceptedByCourtCitationNumber), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("CorrelationEFileID", GetType(EFileIDType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("CourtFileNumber", GetType(CourtFileNumberType), Order:=0)>  _
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
            Me.RaisePropertyChanged("Items")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes only the calendar date, so any time of day set here is dropped in
    ''' transit. With no Specified flag the element is always written, and an unset field sends the
    ''' default Date value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property AcceptedDate() As Date
        Get
            Return Me.acceptedDateField
        End Get
        Set
            Me.acceptedDateField = value
            Me.RaisePropertyChanged("AcceptedDate")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Pairs a citation ID with an issuing agency ORI. In the shown code it appears only as a
''' CitationNumber entry in AcceptedByCourt.Items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AddCaseDocumentResponseAcceptedByCourtCitationNumber
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private citationIDField As CitationNumberType
    
    Private issuingAgencyORIField As IssuingAgencyORIType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CitationID() As CitationNumberType
        Get
            Return Me.citationIDField
        End Get
        Set
            Me.citationIDField = value
            Me.RaisePropertyChanged("CitationID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property IssuingAgencyORI() As IssuingAgencyORIType
        Get
            Return Me.issuingAgencyORIField
        End Get
        Set
            Me.issuingAgencyORIField = value
            Me.RaisePropertyChanged("IssuingAgencyORI")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message contract. IsWrapped false places the AddCaseDocument element directly in the
''' SOAP body with no operation wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class AddCaseDocumentMessage_3_2
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", Order:=0)>  _
    Public AddCaseDocument As AddCaseDocument
    
    ''' <summary>
    ''' Leaves AddCaseDocument as Nothing. The field must be assigned before the message is sent, as
    ''' the client's AddCaseDocument wrapper does.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    
    Public Sub New(ByVal AddCaseDocument As AddCaseDocument)
        MyBase.New()
        Me.AddCaseDocument = AddCaseDocument
    End Sub
End Class

''' <summary>
''' Reply message contract, also unwrapped. WCF fills AddCaseDocumentResponse from the matching
''' element in the reply body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class AddCaseDocumentResponseMessage_3_2
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", Order:=0)>  _
    Public AddCaseDocumentResponse As AddCaseDocumentResponse
    
    Public Sub New()
        MyBase.New()
    End Sub
    
    Public Sub New(ByVal AddCaseDocumentResponse As AddCaseDocumentResponse)
        MyBase.New()
        Me.AddCaseDocumentResponse = AddCaseDocumentResponse
    End Sub
End Class

''' <summary>
''' Proxy built on ClientBase, which creates its channel on first use. ClientBase implements
''' IDisposable, so each instance should be closed, or aborted after a fault, when the caller is
''' done with it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class CaseDocumentService_3_2Client
    Inherits System.ServiceModel.ClientBase(Of CaseDocumentService.ICaseDocumentService_3_2)
    Implements CaseDocumentService.ICaseDocumentService_3_2
    
    ''' <summary>
    ''' Uses the endpoint in the configuration file whose contract is
    ''' "CaseDocumentService.ICaseDocumentService_3_2". ClientBase throws if there is no such
    ''' endpoint, or more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The name must match an endpoint element in configuration that is bound to this contract's
    ''' ConfigurationName.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviors from the named configured endpoint but sends to remoteAddress
    ''' instead of the configured address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file. The caller supplies both binding and address, and they must
    ''' match what the service expects.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation under a different name, hidden from IntelliSense. It hands
    ''' the message contract to MyBase.Channel. Because faults are supported, service faults arrive
    ''' here as FaultException.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CaseDocumentService_ICaseDocumentService_3_2_AddCaseDocument(ByVal request As CaseDocumentService.AddCaseDocumentMessage_3_2) As CaseDocumentService.AddCaseDocumentResponseMessage_3_2 Implements CaseDocumentService.ICaseDocumentService_3_2.AddCaseDocument
        Return MyBase.Channel.AddCaseDocument(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload that works in payload objects instead of message contracts. The
    ''' parameter is named AddCaseDocument1 so it does not clash with the method name.
    ''' </summary>
    Public Function AddCaseDocument(ByVal AddCaseDocument1 As AddCaseDocument) As AddCaseDocumentResponse
        Dim inValue As CaseDocumentService.AddCaseDocumentMessage_3_2 = New CaseDocumentService.AddCaseDocumentMessage_3_2()
        inValue.AddCaseDocument = AddCaseDocument1
        ' The cast to the interface is required because the implementing method has a different
        ' name. Calling through the interface is what reaches the channel-forwarding method above.
        Dim retVal As CaseDocumentService.AddCaseDocumentResponseMessage_3_2 = CType(Me,CaseDocumentService.ICaseDocumentService_3_2).AddCaseDocument(inValue)
        ' Returns Nothing when the reply body had no AddCaseDocumentResponse element.
        Return retVal.AddCaseDocumentResponse
    End Function
End Class

''' <summary>
''' Allowed MIME types for a document's binary content. XmlEnum maps each member to its literal
''' text; for example, imagetiff is written as "image/tiff". Incoming text matching neither value
''' makes deserialization fail.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum AddCaseDocumentDocumentBinaryObjectBinaryObjectType
    
    <System.Xml.Serialization.XmlEnumAttribute("application/pdf")>  _
    applicationpdf
    
    <System.Xml.Serialization.XmlEnumAttribute("image/tiff")>  _
    imagetiff
End Enum

''' <summary>
''' Service contract. Its ConfigurationName is the exact contract string that configured endpoints
''' must use. It also uses its own namespace, separate from the data elements' namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02", ConfigurationName:="CaseDocumentService.ICaseDocumentService_3_2")>  _
Public Interface ICaseDocumentService_3_2
    
    ''' <summary>
    ''' Action and ReplyAction set the SOAP action headers for request and reply.
    ''' XmlSerializerFormat makes WCF use XmlSerializer instead of DataContractSerializer, which is
    ''' why the data classes depend on System.Xml.Serialization attributes and Specified flags.
    ''' SupportFaults lets faults be serialized the same way.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/AddCaseDocument", ReplyAction:="http://www.courts.state.mn.us/IS/02/AddCaseDocumentResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function AddCaseDocument(ByVal request As CaseDocumentService.AddCaseDocumentMessage_3_2) As CaseDocumentService.AddCaseDocumentResponseMessage_3_2
End Interface
