' Defines the classes XmlSerializer uses for a case lookup. CaseGetRequest names the case by a
' court file number, a citation or agency control numbers, and adds CaseOptions. CaseGetReply
' echoes that identifier in CaseRequest, with a CaseRequestError element when no case answers to
' it, beside the CaseInformation of the case found. The request's control numbers use a choice
' identifier array to tell apart elements that share one type. A citation pairs its number with
' the issuing agency's identifier. The classes with properties raise PropertyChanged from each
' setter. The rest declare no properties of their own.
Option Strict On
Option Explicit On

' Classes of the CaseGetService reference that its other files use and that the first commit
' did not hold, written with only the members that are used.

''' <summary>
''' The body of a CaseGet request: the case asked for, named by its court file number, a citation
''' or a control number, and the options for what the reply holds.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetRequest
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The four fields are separate optional elements, not a schema choice. Each one left Nothing
    ''' is omitted. Those that are set are written in Order sequence: CourtFileNumber, Citation,
    ''' ControlNumber, CaseOptions. Nothing in the class stops a caller from setting two identifiers
    ''' at once.
    ''' </summary>
    Private courtFileNumberField As CourtFileNumberType
    
    ''' <summary>
    ''' A citation is sent as a pair: CaseGetRequestCitation holds the citation number together with
    ''' the identifier of the agency that issued it.
    ''' </summary>
    Private citationField As CaseGetRequestCitation
    
    ''' <summary>
    ''' Control numbers are sent as agency and number elements, held in the parallel arrays of
    ''' CaseGetRequestControlNumber.
    ''' </summary>
    Private controlNumberField As CaseGetRequestControlNumber
    
    ''' <summary>
    ''' Written last, after whichever identifiers are set, as the fourth element.
    ''' </summary>
    Private caseOptionsField As CaseOptionsType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CourtFileNumber() As CourtFileNumberType
        Get
            Return Me.courtFileNumberField
        End Get
        Set
            ' Setting CourtFileNumber does not clear Citation or ControlNumber. A caller switching
            ' from one identifier to another must set the old one to Nothing, or both are sent in
            ' the request.
            Me.courtFileNumberField = value
            ' The name passed must stay equal to the property name, because bound listeners match
            ' the change on this string.
            Me.RaisePropertyChanged("CourtFileNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Citation() As CaseGetRequestCitation
        Get
            ' Returns the stored reference, not a copy, so edits to the returned citation change
            ' this request directly.
            Return Me.citationField
        End Get
        Set
            Me.citationField = value
            ' Raised on every assignment, including assigning Nothing to remove the citation from
            ' the request.
            Me.RaisePropertyChanged("Citation")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ControlNumber() As CaseGetRequestControlNumber
        Get
            Return Me.controlNumberField
        End Get
        Set
            Me.controlNumberField = value
            ' Only replacing the whole ControlNumber object raises this. Filling in its arrays
            ' raises events on that object, not on the request.
            Me.RaisePropertyChanged("ControlNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property CaseOptions() As CaseOptionsType
        Get
            Return Me.caseOptionsField
        End Get
        Set
            Me.caseOptionsField = value
            ' Only the CaseOptions reference is tracked. Changes made inside the options object
            ' after it is assigned raise nothing on the request.
            Me.RaisePropertyChanged("CaseOptions")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers receive the request itself as sender, so one handler attached to several requests
    ''' can tell which one changed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The argument carries only the property name, not the old or new value. A handler that
        ' needs the value reads the property again.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetRequestCitation
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written in the order CitationNumber, then IssuingAgencyORI. Both wrapper types hold their
    ''' value in an ID child, so each appears as an element holding &lt;ID&gt;value&lt;/ID&gt;.
    ''' </summary>
    Private citationNumberField As CitationNumberType
    
    ''' <summary>
    ''' Left Nothing, the IssuingAgencyORI element is simply omitted and only the citation number is
    ''' sent.
    ''' </summary>
    Private issuingAgencyORIField As IssuingAgencyORIType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CitationNumber() As CitationNumberType
        Get
            Return Me.citationNumberField
        End Get
        Set
            Me.citationNumberField = value
            ' Assigning a new CitationNumberType replaces the whole wrapper. Editing the ID of the
            ' existing wrapper raises this class's event only through that wrapper's own
            ' PropertyChanged.
            Me.RaisePropertyChanged("CitationNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property IssuingAgencyORI() As IssuingAgencyORIType
        Get
            Return Me.issuingAgencyORIField
        End Get
        Set
            Me.issuingAgencyORIField = value
            ' Each of the two properties raises its own notification, so setting both fires two
            ' events in the order they are assigned.
            Me.RaisePropertyChanged("IssuingAgencyORI")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared separately in this nested class, so listeners on CaseGetRequest do not hear changes
    ''' made inside its citation.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetRequestControlNumber
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Items and ItemsElementName are parallel arrays: entry i of ItemsElementName names the
    ''' element used for Items(i). The choice identifier is needed because
    ''' ArrestingAgencyControlNumber and ReportingAgencyControlNumber both use ControlNumberType, so
    ''' the runtime type alone cannot pick the element name.
    ''' </summary>
    Private itemsField As Object()
    
    ''' <summary>
    ''' Must be set together with Items and have the same length. Each value must name one of the
    ''' four elements listed on Items and agree with the type of the item at the same index, or
    ''' XmlSerializer throws when writing.
    ''' </summary>
    Private itemsElementNameField As ItemsChoiceType()
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ArrestingAgencyORI", GetType(ArrestingAgencyCodeType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ArrestingAgencyControlNumber", GetType(ControlNumberType), Order:=0),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemsElementName"),  _
     System.Xml.Serialization.XmlElementAttribute("ReportingAgencyORI", GetType(ReportingAgencyCodeType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReportingAgencyControlNumber", GetType(ControlNumberType), Order:=0)>  _
    Public Property Items() As Object()
        Get
            ' Entries are written in array order, all at position 0 of the element, with no
            ' wrapping element around them.
            Return Me.itemsField
        End Get
        Set
            ' Example: with Items = {arrestingOri, arrestingNumber} and ItemsElementName holding
            ' the ItemsChoiceType values for ArrestingAgencyORI and ArrestingAgencyControlNumber,
            ' the serializer writes <ArrestingAgencyORI> and then <ArrestingAgencyControlNumber>.
            ' Changing only the second name to ReportingAgencyControlNumber writes the same number
            ' under the reporting element instead.
            Me.itemsField = value
            ' Replacing Items does not touch ItemsElementName. The two arrays are updated by
            ' separate assignments, each firing its own PropertyChanged, and they are out of step
            ' between the two.
            Me.RaisePropertyChanged("Items")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ItemsElementName", Order:=1),  _
     System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemsElementName() As ItemsChoiceType()
        Get
            ' XmlIgnore keeps this array from being written as an element of its own. The
            ' serializer uses it only as the choice identifier for Items, and fills it from the
            ' element names it meets when reading.
            Return Me.itemsElementNameField
        End Get
        Set
            Me.itemsElementNameField = value
            ' Listeners that react to Items may run before this array is updated. A handler that
            ' reads both should expect their lengths to differ until both sets are done.
            Me.RaisePropertyChanged("ItemsElementName")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared on this class alone, so changes to the arrays are seen only by listeners attached
    ''' to the ControlNumber object itself.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Both properties pass their names as literal strings. Renaming either property without
        ' changing its string leaves listeners waiting for a name that no longer fires.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
''' <summary>
''' The body of a CaseGet reply: the case asked for, as the request named it (with CaseRequestError
''' when no case answers to it), and the CaseInformation of the case found.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetReply
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' CaseRequest comes first, at order 0, and echoes how the case was asked for. CaseInformation
    ''' follows at order 1.
    ''' </summary>
    Private caseRequestField As CaseGetReplyCaseRequest
    
    ''' <summary>
    ''' After deserialization this stays Nothing when the reply has no CaseInformation element, so
    ''' code reading the reply has to test it before use.
    ''' </summary>
    Private caseInformationField As CaseInformation
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CaseRequest() As CaseGetReplyCaseRequest
        Get
            ' Read from the reply as returned; an echo that is absent from the XML leaves this
            ' Nothing.
            Return Me.caseRequestField
        End Get
        Set
            Me.caseRequestField = value
            ' Raised both when the serializer fills the property during reading and when code sets
            ' it, since the serializer goes through the setter.
            Me.RaisePropertyChanged("CaseRequest")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CaseInformation() As CaseInformation
        Get
            ' Returns the deserialized object directly. Changes made through it alter this reply
            ' instance only.
            Return Me.caseInformationField
        End Get
        Set
            Me.caseInformationField = value
            ' Same notification pattern as CaseRequest, with the name "CaseInformation".
            Me.RaisePropertyChanged("CaseInformation")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners attached here hear only the two top-level properties of the reply, not changes
    ''' inside CaseRequest or CaseInformation.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The reply object is passed as sender, so one handler can serve several replies.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetReplyCaseRequest
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Mirrors the request's identifier fields, but uses the reply's own nested types for Citation
    ''' and ControlNumber, and adds CaseRequestError at order 3 after them.
    ''' </summary>
    Private courtFileNumberField As CourtFileNumberType
    
    ''' <summary>
    ''' A reply citation has its own class, separate from CaseGetRequestCitation, so objects cannot
    ''' be passed from request to reply without copying their parts.
    ''' </summary>
    Private citationField As CaseGetReplyCaseRequestCitation
    
    ''' <summary>
    ''' Likewise separate from CaseGetRequestControlNumber, although it fills the same position at
    ''' order 2.
    ''' </summary>
    Private controlNumberField As CaseGetReplyCaseRequestControlNumber
    
    ''' <summary>
    ''' A separate field beside the echoed identifiers, not in place of them, so a reply can carry
    ''' both the identifier as sent and the error for it.
    ''' </summary>
    Private caseRequestErrorField As CaseGetReplyCaseRequestCaseRequestError
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CourtFileNumber() As CourtFileNumberType
        Get
            ' Each identifier getter returns Nothing for any identifier the reply did not echo,
            ' which is the normal case for all but one of them.
            Return Me.courtFileNumberField
        End Get
        Set
            Me.courtFileNumberField = value
            ' The raise follows the assignment, so a handler that reads CourtFileNumber sees the
            ' new value.
            Me.RaisePropertyChanged("CourtFileNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Citation() As CaseGetReplyCaseRequestCitation
        Get
            Return Me.citationField
        End Get
        Set
            Me.citationField = value
            ' Notification for the echoed citation, named "Citation".
            Me.RaisePropertyChanged("Citation")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ControlNumber() As CaseGetReplyCaseRequestControlNumber
        Get
            Return Me.controlNumberField
        End Get
        Set
            Me.controlNumberField = value
            ' Notification for the echoed control number, named "ControlNumber".
            Me.RaisePropertyChanged("ControlNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property CaseRequestError() As CaseGetReplyCaseRequestCaseRequestError
        Get
            ' Nothing here means the XML held no CaseRequestError element. It is the value to test
            ' when deciding whether the lookup failed.
            Return Me.caseRequestErrorField
        End Get
        Set
            Me.caseRequestErrorField = value
            ' Raised with "CaseRequestError", including when the serializer sets it while reading
            ' the reply.
            Me.RaisePropertyChanged("CaseRequestError")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners on the echo object are separate from those on CaseGetReply. Setting a field here
    ''' does not notify the reply.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same helper as in the other classes; only this class's setters call it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CourtFileNumberType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Wraps the number in an ID child element, so CaseGetRequest.CourtFileNumber is written as
    ''' &lt;CourtFileNumber&gt;&lt;ID&gt;value&lt;/ID&gt;&lt;/CourtFileNumber&gt;. A Nothing ID
    ''' drops the child and leaves the element empty.
    ''' </summary>
    Private iDField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            ' Returns the number string exactly as stored; no trimming or formatting is applied in
            ' either direction.
            Return Me.iDField
        End Get
        Set
            Me.iDField = value
            ' The only property in the class, so "ID" is the only name its listeners ever receive.
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    ''' <summary>
    ''' Attached per instance, so a handler on one CourtFileNumberType hears nothing from the
    ''' request or reply that holds it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CitationNumberType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' CaseGetRequestCitation.CitationNumber uses this type, so the citation number is written as
    ''' the text of its ID child.
    ''' </summary>
    Private iDField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            ' Returns the number string as stored; an unset ID returns Nothing.
            Return Me.iDField
        End Get
        Set
            Me.iDField = value
            ' Raised with "ID", the same name the other ID wrappers use, so a handler must check
            ' the sender to tell which wrapper changed.
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    ''' <summary>
    ''' Separate from the citation that holds this object, so a change to the number is not reported
    ''' to CaseGetRequestCitation's listeners.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The helper passes the instance as sender and the name unchanged.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CourtCaseStatusType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' No properties are declared in this class, so no setter calls RaisePropertyChanged and an
    ''' instance has no content of its own to serialize. XmlSerializer ignores the event because it
    ''' is neither a public field nor a property.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Kept Protected, so a derived class can raise the event for properties it adds.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class DispositionComponentType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like CourtCaseStatusType, this class declares the notification plumbing but no properties,
    ''' so an instance written by XmlSerializer carries no data of its own.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Nothing in this class calls the helper; it only serves members that a derived class may
        ' add.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonDriverLicenseIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declares no properties, so nothing about a person's licence is held here; an instance is
    ''' written as an empty element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The helper is present so any property that a derived class adds can follow the same
        ' raise-after-set pattern as the other classes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonStateIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declares no properties, so an instance holds no identifier and serializes with no content of
    ''' its own.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The helper is available to derived classes; no code in this class calls it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class RescheduledType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declares no properties, so an instance carries nothing of its own. This class and the four
    ''' before it are the only member-less classes here that still implement INotifyPropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raises with Me as sender, matching the other classes, so handlers shared across types
        ' can still find the object that changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PartyAddressType
    Inherits PartyAddressBaseType
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class InterimConditionsOrderType
    Inherits OrderEventType
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class AddressUSStandardType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class BalanceDueCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class BloodAlcoholConcentrationType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class BondPostedLocationCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class BondStatusLocationCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class BondStatusTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseAssignmentType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseCategoryCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetDispositionEventType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseIndicatorTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseSubTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CiteeInvolvementTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class ConditionSubjectType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CourtCaseEventBaseType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CourtCaseEventType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CourtJurisdictionORIType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CourtReporterCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class DispositionConditionElementType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class EthnicTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class EyeColorTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class FrequencyTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class GenderTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class HairColorTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class HearingLocationCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class HearingSettingCancellationReasonCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class IntegrationIDType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JudgmentSupportCostsCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JudgmentSupportMethodCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JudgmentSupportTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class MessageDocumentType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonHeightMeasureType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonIDType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonOtherIDType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonWeightMeasureType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PlacementTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PleaAmendedType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PropertyDamageTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class RelatedCaseReasonCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class RelatedPartyType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class StatusType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class VehicleColorCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class VehicleIDType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class VehicleLicensePlateType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class VehicleMakeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class VehicleOverweightMeasureType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class WarrantLocationTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class WarrantStatusTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class WarrantTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class WeatherConditionCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetChargeTypeChargeAmended
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetChargeTypeTrialDemand
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetCitationDocumentTypeCitationCiteePersonAssignedIDDetails
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetCitationDocumentTypeCitationCiteePersonPhysicalDetails
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetCitationDocumentTypeCitationIncidentParkingSpace
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetSentenceDispositionTypeSentenceEventHistoryReference
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetSentenceDispositionTypeSentenceHistoryReference
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetVehicleTypeVehicleLicensePlate
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseOptionsTypeBond
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseOptionsTypeCharge
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseOptionsTypeCitationDocument
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseOptionsTypeFinancialSummary
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseOptionsTypeHearingTrialSetting
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseOptionsTypeJuvenileInterimPlacementOrderOptions
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseOptionsTypePartyToTheAction
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseOptionsTypeSubjectParties
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseOptionsTypeVictim
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseOptionsTypeWarrant
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseOptionsTypeWitness
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JuvenilePlacementTypePlacementLocation
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JuvenilePlacementTypePlacementSubjectChildReference
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JuvenilePlacementTypeStayOfPlacement
    Inherits Object
End Class
