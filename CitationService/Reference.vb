' Defines the XML data classes, the SOAP message contracts and the service client that send
' citation documents to a citation service, either one at a time or in batches, and that fetch or
' release held responses. A caller fills a CitationDocument or a CitationDocumentBatch with agency
' and court identifiers, filing, citation and charges. The client then wraps that document in a
' message contract with HoldResponse and ResponseTo headers, sends it over the ClientBase channel
' and hands back the Boolean MessageReceived from the reply. Every data property setter stores its
' value and then raises PropertyChanged, so bound views see each assignment. XmlSerializer uses
' the Order values and the Specified flag to shape the document XML, and WCF uses the header and
' body attributes to shape the SOAP envelope.
Option Strict On
Option Explicit On



<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CourtJurisdictionORIType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the identifier text. When it is Nothing, XmlSerializer leaves the ID element out of
    ''' the output, because the member is a null reference without IsNullable.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' XmlSerializer requires that once any element member of a type uses Order, all of them do.
    ''' With a single member, Order 0 only fixes its position.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads ID back
            ' sees the new value.
            Me.idField = value
            ' The event fires on every assignment, even one that repeats the current value,
            ' because nothing compares the old value with the new one.
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers receive the name passed to RaisePropertyChanged. In each setter here that name
    ''' matches the property's own name, so binding by property name works.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can raise this same event from its own setters without
    ''' declaring a second one.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ' Handlers run synchronously inside the setter, so an exception from one escapes the
        ' setter after the field has already changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ProsecutingAgencyORIType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same shape as CourtJurisdictionORIType: one ID element that is omitted when the value is
    ''' Nothing.
    ''' </summary>
    Private idField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            ' As in the other identifier types, the store happens before the notification, and a
            ' repeated value still notifies.
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class CitationFilingType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Child objects are held by reference. Changing a child's ID later raises the child's
    ''' PropertyChanged, not this filing's, so a listener on the filing misses it.
    ''' </summary>
    Private prosecutingAgencyORIField As ProsecutingAgencyORIType
    
    Private courtJurisdictionORIField As CourtJurisdictionORIType
    
    ''' <summary>
    ''' Orders 0 and 1 place the prosecuting agency element before the court jurisdiction element.
    ''' Swapping the values swaps the element order in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ProsecutingAgencyORI() As ProsecutingAgencyORIType
        Get
            Return Me.prosecutingAgencyORIField
        End Get
        Set
            ' No validation is done here. Assigning Nothing removes the element from the
            ' serialized filing.
            Me.prosecutingAgencyORIField = value
            Me.RaisePropertyChanged("ProsecutingAgencyORI")
        End Set
    End Property
    
    ''' <summary>
    ''' Must keep a distinct Order from ProsecutingAgencyORI, because XmlSerializer rejects a type
    ''' whose ordered elements share a position.
    ''' </summary>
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SubmittingAgencyORIType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Single ID element. It is used at the top of both a CitationDocument and a
    ''' CitationDocumentBatch.
    ''' </summary>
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

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class EFileIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Single ID element. Each document carries its own, both in a single submission and inside
    ''' each batch entry.
    ''' </summary>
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

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
Partial Public Class MessageDocumentType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Becomes the schemaVersion attribute on the root element of whichever derived document is
    ''' serialized. Nothing omits the attribute.
    ''' </summary>
    Private schemaVersionField As String
    
    ''' <summary>
    ''' As a value type, this always holds some date. Whether it reaches the XML is decided by
    ''' messageProducedDateTimeFieldSpecified, not by this value.
    ''' </summary>
    Private messageProducedDateTimeField As Date
    
    ''' <summary>
    ''' Starts as False, so a newly built document omits messageProducedDateTime until a caller sets
    ''' messageProducedDateTimeSpecified to True.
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
    ''' Setting this property does not touch the Specified flag. For example, assigning Now while
    ''' the flag stays False still produces XML with no messageProducedDateTime attribute.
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
    ''' XmlSerializer pairs a Boolean named after another member plus Specified with that member. It
    ''' writes messageProducedDateTime only when this flag is True, and it sets the flag to True
    ''' when it reads XML that contains the attribute. XmlIgnore keeps the flag itself out of the
    ''' XML.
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
    
    ''' <summary>
    ''' Declared here and inherited by CitationDocument and CitationDocumentBatch, which raise it
    ''' through the protected method below. One subscription on a derived document therefore covers
    ''' both the base attributes and the derived elements.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.judiciary.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class CitationDocument
    Inherits MessageDocumentType
    
    ''' <summary>
    ''' The five element fields below are written in Orders 0 to 4 inside the root element. The
    ''' inherited schemaVersion and messageProducedDateTime attributes sit on that same root
    ''' element.
    ''' </summary>
    Private eFileIDField As EFileIDType
    
    Private submittingAgencyORIField As SubmittingAgencyORIType
    
    Private filingField As CitationFilingType
    
    Private citationField As CitationType
    
    ''' <summary>
    ''' Both Nothing and an empty array produce no Charge elements. Reading XML that has no Charge
    ''' elements leaves the field Nothing rather than an empty array.
    ''' </summary>
    Private chargeField() As CitationChargeType
    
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
    Public Property Filing() As CitationFilingType
        Get
            Return Me.filingField
        End Get
        Set
            Me.filingField = value
            Me.RaisePropertyChanged("Filing")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Citation() As CitationType
        Get
            Return Me.citationField
        End Get
        Set
            Me.citationField = value
            Me.RaisePropertyChanged("Citation")
        End Set
    End Property
    
    ''' <summary>
    ''' Naming the element on an array property makes XmlSerializer write one Charge element per
    ''' entry directly under the document, with no wrapping container. For example, a two-entry
    ''' array yields two consecutive Charge elements after Citation.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Charge", Order:=4)>  _
    Public Property Charge() As CitationChargeType()
        Get
            Return Me.chargeField
        End Get
        Set
            ' Replacing the array raises PropertyChanged, but changing an entry inside the
            ' existing array does not, because the setter never runs.
            Me.chargeField = value
            Me.RaisePropertyChanged("Charge")
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class CitationDocumentMessage_3_5
    
    ''' <summary>
    ''' MessageHeader puts this member in the SOAP header section, qualified by its own namespace,
    ''' separate from the document in the body.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.judiciary.example/IS/02/")>  _
    Public HoldResponse As HoldResponse
    
    ''' <summary>
    ''' Also a SOAP header, in the same namespace as HoldResponse. Its content comes entirely from
    ''' the ResponseTo type.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.judiciary.example/IS/02/")>  _
    Public ResponseTo As ResponseTo
    
    ''' <summary>
    ''' Because IsWrapped is False on the contract, the CitationDocument element is a direct child
    ''' of the SOAP body with no operation wrapper around it. Order 0 places it first, and it is the
    ''' only body member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3", Order:=0)>  _
    Public CitationDocument As CitationDocument
    
    ''' <summary>
    ''' Leaves all three members Nothing. The client's convenience overload creates the message this
    ''' way and assigns the members afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters share the member names, so Me is what separates the fields from the
    ''' parameters in the assignments below.
    ''' </summary>
    Public Sub New(ByVal HoldResponse As HoldResponse, ByVal ResponseTo As ResponseTo, ByVal CitationDocument As CitationDocument)
        MyBase.New
        Me.HoldResponse = HoldResponse
        Me.ResponseTo = ResponseTo
        Me.CitationDocument = CitationDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class CitationDocumentMessageReceivedMessage_3_5
    
    ''' <summary>
    ''' The reply's only body member. It sits directly under the SOAP body in the header namespace,
    ''' not in the document namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/IS/02/", Order:=0)>  _
    Public MessageReceived As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameterless constructor leaves MessageReceived False. This one copies the given value
    ''' as is.
    ''' </summary>
    Public Sub New(ByVal MessageReceived As Boolean)
        MyBase.New
        Me.MessageReceived = MessageReceived
    End Sub
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
Partial Public Class CitationDocumentBatch
    Inherits MessageDocumentType
    
    ''' <summary>
    ''' The submitting agency appears once at the batch level. Each
    ''' CitationDocumentBatchCitationDocument entry has no element of its own for it, unlike a
    ''' single CitationDocument.
    ''' </summary>
    Private submittingAgencyORIField As SubmittingAgencyORIType
    
    Private submittingAgencyNameTextField As String
    
    ''' <summary>
    ''' Entries use their own class rather than CitationDocument, so they carry no schemaVersion or
    ''' messageProducedDateTime attributes; only the batch root has those.
    ''' </summary>
    Private citationDocumentField() As CitationDocumentBatchCitationDocument
    
    Private submittedDateTimeField As Date
    
    Private batchNumberField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property SubmittingAgencyORI() As SubmittingAgencyORIType
        Get
            Return Me.submittingAgencyORIField
        End Get
        Set
            Me.submittingAgencyORIField = value
            Me.RaisePropertyChanged("SubmittingAgencyORI")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property SubmittingAgencyNameText() As String
        Get
            Return Me.submittingAgencyNameTextField
        End Get
        Set
            Me.submittingAgencyNameTextField = value
            Me.RaisePropertyChanged("SubmittingAgencyNameText")
        End Set
    End Property
    
    ''' <summary>
    ''' Unwrapped like Charge: each entry becomes a sibling CitationDocument element after
    ''' SubmittingAgencyNameText. A Nothing or empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CitationDocument", Order:=2)>  _
    Public Property CitationDocument() As CitationDocumentBatchCitationDocument()
        Get
            Return Me.citationDocumentField
        End Get
        Set
            Me.citationDocumentField = value
            Me.RaisePropertyChanged("CitationDocument")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike messageProducedDateTime, this attribute has no Specified flag paired with it here, so
    ''' it is written whenever the batch is serialized. An unset value goes out as Date's default,
    ''' the minimum Date.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property submittedDateTime() As Date
        Get
            Return Me.submittedDateTimeField
        End Get
        Set
            Me.submittedDateTimeField = value
            Me.RaisePropertyChanged("submittedDateTime")
        End Set
    End Property
    
    ''' <summary>
    ''' A string attribute: Nothing omits it from the XML, while an empty string writes an empty
    ''' attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property batchNumber() As String
        Get
            Return Me.batchNumberField
        End Get
        Set
            Me.batchNumberField = value
            Me.RaisePropertyChanged("batchNumber")
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.judiciary.example/CourtXML/3"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class CitationDocumentBatchCitationDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the same elements as CitationDocument except SubmittingAgencyORI. As a result, Filing,
    ''' Citation and Charge take Orders 1 to 3 here instead of 2 to 4.
    ''' </summary>
    Private eFileIDField As EFileIDType
    
    Private filingField As CitationFilingType
    
    Private citationField As CitationType
    
    Private chargeField() As CitationChargeType
    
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
    Public Property Filing() As CitationFilingType
        Get
            Return Me.filingField
        End Get
        Set
            Me.filingField = value
            Me.RaisePropertyChanged("Filing")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Citation() As CitationType
        Get
            Return Me.citationField
        End Get
        Set
            Me.citationField = value
            Me.RaisePropertyChanged("Citation")
        End Set
    End Property
    
    ''' <summary>
    ''' Charges repeat inside each entry. For example, a batch of two documents with three charges
    ''' each yields three Charge elements inside each of the two CitationDocument elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Charge", Order:=3)>  _
    Public Property Charge() As CitationChargeType()
        Get
            Return Me.chargeField
        End Get
        Set
            Me.chargeField = value
            Me.RaisePropertyChanged("Charge")
        End Set
    End Property
    
    ''' <summary>
    ''' This class does not derive from MessageDocumentType, so it declares its own event. A handler
    ''' on the batch does not see changes made inside an entry.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class CitationDocumentBatchMessage_3_5
    
    ''' <summary>
    ''' The headers mirror CitationDocumentMessage_3_5, so a batch travels with the same
    ''' HoldResponse and ResponseTo headers as a single document.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.judiciary.example/IS/02/")>  _
    Public HoldResponse As HoldResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.judiciary.example/IS/02/")>  _
    Public ResponseTo As ResponseTo
    
    ''' <summary>
    ''' The whole batch element is the body, placed directly under the SOAP body because the
    ''' contract is unwrapped.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3", Order:=0)>  _
    Public CitationDocumentBatch As CitationDocumentBatch
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the members in the same way as the single-document message, so the two stay
    ''' interchangeable apart from the body type.
    ''' </summary>
    Public Sub New(ByVal HoldResponse As HoldResponse, ByVal ResponseTo As ResponseTo, ByVal CitationDocumentBatch As CitationDocumentBatch)
        MyBase.New
        Me.HoldResponse = HoldResponse
        Me.ResponseTo = ResponseTo
        Me.CitationDocumentBatch = CitationDocumentBatch
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class CitationDocumentBatchMessageReceivedMessage_3_5
    
    ''' <summary>
    ''' Same reply shape as for a single document: one Boolean body member that starts out False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/IS/02/", Order:=0)>  _
    Public MessageReceived As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MessageReceived As Boolean)
        MyBase.New
        Me.MessageReceived = MessageReceived
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class CitationDocumentResponsePullRequestMessage_3_5
    
    ''' <summary>
    ''' The pull request is the sole unwrapped body element. Its content is defined entirely by
    ''' PullRequestXml.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/IS/02/", Order:=0)>  _
    Public PullRequest As PullRequestXml
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PullRequest As PullRequestXml)
        MyBase.New
        Me.PullRequest = PullRequest
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class CitationDocumentResponsePullReplyMessage_3_5
    
    ''' <summary>
    ''' Reply to a pull. The client's convenience method hands this member back to its caller and
    ''' drops the wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/IS/02/", Order:=0)>  _
    Public PullReply As PullReplyXml
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PullReply As PullReplyXml)
        MyBase.New
        Me.PullReply = PullReply
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class CitationDocumentResponseReleaseRequestMessage_3_5
    
    ''' <summary>
    ''' The release request is likewise the sole unwrapped body element, carried in the header
    ''' namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/IS/02/", Order:=0)>  _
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
Partial Public Class CitationDocumentResponseReleaseReplyMessage_3_5
    
    ''' <summary>
    ''' Reply to a release. ReleaseHeldCitationDocumentResponse returns it unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.judiciary.example/IS/02/", Order:=0)>  _
    Public ReleaseReply As ReleaseReplyXml
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReleaseReply As ReleaseReplyXml)
        MyBase.New
        Me.ReleaseReply = ReleaseReply
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Partial Public Class CitationService_3_5Client
    Inherits System.ServiceModel.ClientBase(Of Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ICitationService_3_5)
    Implements Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ICitationService_3_5
    
    ''' <summary>
    ''' Uses the endpoint configured for this service contract in the application configuration.
    ''' ClientBase throws when it cannot find one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint from configuration, which lets one configuration file hold several
    ''' endpoints for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding and settings from the named endpoint but sends to remoteAddress instead of
    ''' the configured address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file, because both the binding and the address are supplied in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this message-level overload in editors that show only common
    ''' members, which steers callers to the plain-argument overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SubmitCitationDocument(ByVal request As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentMessage_3_5) As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentMessageReceivedMessage_3_5 Implements Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ICitationService_3_5.SubmitCitationDocument
        ' ClientBase creates the channel on first use and opens the client if needed. Faults,
        ' timeouts and communication errors from the call reach the caller unchanged, because
        ' nothing here catches them.
        Return MyBase.Channel.SubmitCitationDocument(request)
    End Function
    
    ''' <summary>
    ''' Lets callers pass the two headers and the document as plain arguments instead of building
    ''' the message contract themselves.
    ''' </summary>
    Public Function SubmitCitationDocument(ByVal HoldResponse As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.HoldResponse, ByVal ResponseTo As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ResponseTo, ByVal CitationDocument As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocument) As Boolean
        Dim inValue As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentMessage_3_5 = New Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentMessage_3_5()
        inValue.HoldResponse = HoldResponse
        inValue.ResponseTo = ResponseTo
        inValue.CitationDocument = CitationDocument
        ' Calling through the interface reaches the Implements member above rather than this
        ' overload, so the request goes out as one message contract. The reply must not be
        ' Nothing, because the next line reads from it directly.
        Dim retVal As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentMessageReceivedMessage_3_5 = CType(Me,Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ICitationService_3_5).SubmitCitationDocument(inValue)
        ' MessageReceived is the reply's only body member, so returning it loses nothing from the
        ' reply.
        Return retVal.MessageReceived
    End Function
    
    ''' <summary>
    ''' Batch counterpart of the message-level submit. It passes the whole message contract straight
    ''' to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SubmitCitationDocumentBatch(ByVal request As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentBatchMessage_3_5) As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentBatchMessageReceivedMessage_3_5 Implements Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ICitationService_3_5.SubmitCitationDocumentBatch
        Return MyBase.Channel.SubmitCitationDocumentBatch(request)
    End Function
    
    ''' <summary>
    ''' Wraps the batch and its headers in a CitationDocumentBatchMessage_3_5 and reduces the reply
    ''' to its Boolean, following the same steps as the single-document overload.
    ''' </summary>
    Public Function SubmitCitationDocumentBatch(ByVal HoldResponse As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.HoldResponse, ByVal ResponseTo As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ResponseTo, ByVal CitationDocumentBatch As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentBatch) As Boolean
        Dim inValue As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentBatchMessage_3_5 = New Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentBatchMessage_3_5()
        inValue.HoldResponse = HoldResponse
        inValue.ResponseTo = ResponseTo
        inValue.CitationDocumentBatch = CitationDocumentBatch
        ' The cast selects the Implements member, in the same way as the single-document call.
        Dim retVal As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentBatchMessageReceivedMessage_3_5 = CType(Me,Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ICitationService_3_5).SubmitCitationDocumentBatch(inValue)
        Return retVal.MessageReceived
    End Function
    
    ''' <summary>
    ''' Implements the contract's PullHeldCitationDocumentResponse under a longer name.
    ''' Message-level callers either use this long name or call through ICitationService_3_5.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CitationService_ICitationService_3_5_PullHeldCitationDocumentResponse(ByVal request As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentResponsePullRequestMessage_3_5) As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentResponsePullReplyMessage_3_5 Implements Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ICitationService_3_5.PullHeldCitationDocumentResponse
        ' The channel call uses the contract's operation name, so the long method name never
        ' appears on the wire.
        Return MyBase.Channel.PullHeldCitationDocumentResponse(request)
    End Function
    
    ''' <summary>
    ''' Takes a PullRequestXml, wraps it in a pull request message, and returns only the PullReply
    ''' from the reply message.
    ''' </summary>
    Public Function PullHeldCitationDocumentResponse(ByVal PullRequest As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.PullRequestXml) As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.PullReplyXml
        Dim inValue As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentResponsePullRequestMessage_3_5 = New Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentResponsePullRequestMessage_3_5()
        inValue.PullRequest = PullRequest
        ' Because the Implements member has another name, calling through the interface is how
        ' this overload reaches it by the contract's operation name.
        Dim retVal As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentResponsePullReplyMessage_3_5 = CType(Me,Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ICitationService_3_5).PullHeldCitationDocumentResponse(inValue)
        Return retVal.PullReply
    End Function
    
    ''' <summary>
    ''' Renamed in the same way as the pull operation, and reachable through ICitationService_3_5
    ''' under the contract name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CitationService_ICitationService_3_5_ReleaseHeldCitationDocumentResponse(ByVal request As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentResponseReleaseRequestMessage_3_5) As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentResponseReleaseReplyMessage_3_5 Implements Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ICitationService_3_5.ReleaseHeldCitationDocumentResponse
        Return MyBase.Channel.ReleaseHeldCitationDocumentResponse(request)
    End Function
    
    ''' <summary>
    ''' Takes a ReleaseRequestXml, wraps it, sends it through the interface, and returns only the
    ''' ReleaseReply.
    ''' </summary>
    Public Function ReleaseHeldCitationDocumentResponse(ByVal ReleaseRequest As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ReleaseRequestXml) As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ReleaseReplyXml
        Dim inValue As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentResponseReleaseRequestMessage_3_5 = New Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentResponseReleaseRequestMessage_3_5()
        inValue.ReleaseRequest = ReleaseRequest
        ' The reply must not be Nothing, because ReleaseReply is read from it on the next line
        ' without a check.
        Dim retVal As Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.CitationDocumentResponseReleaseReplyMessage_3_5 = CType(Me,Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService.ICitationService_3_5).ReleaseHeldCitationDocumentResponse(inValue)
        Return retVal.ReleaseReply
    End Function
End Class
