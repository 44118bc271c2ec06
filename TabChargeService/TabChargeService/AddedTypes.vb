' Declares the XML-serializable data classes the charge service's messages use. Each class is
' mapped to a schema type by the namespace in its XmlType attribute. Most classes have no members,
' so other code can name the type but the class carries no content of its own. HoldResponse,
' CourtJurisdictionORIType, TabChargeChargeTypeReport, ReportingAgencyORIType and
' CommunityOfOffenseCodeTextType hold values. In each of those, every property setter stores its
' field and then raises PropertyChanged with the property's own name, so any listener sees each
' assignment.
Option Strict On
Option Explicit On

' Classes of the TabChargeService reference that its other files use and that the first commit
' did not hold, written with only the members that are used.

''' <summary>
''' Sent as a message header in pull mode: the service holds its responses under RetrievalCode.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/")>  _
Partial Public Class HoldResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The setter does no checking, so Nothing or an empty string is stored as given. While the
    ''' field is Nothing, XmlSerializer leaves the RetrievalCode element out of the header entirely.
    ''' </summary>
    Private retrievalCodeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property RetrievalCode() As String
        Get
            Return Me.retrievalCodeField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads
            ' RetrievalCode inside the event already gets the new value.
            Me.retrievalCodeField = value
            ' The event fires on every assignment, including one that repeats the current value,
            ' so listeners cannot treat it as proof of a change.
            Me.RaisePropertyChanged("RetrievalCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers attach to each instance separately. While none are attached, RaiseEvent does
    ''' nothing, so setting properties during deserialization costs only the event-args allocation.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The string passed here must match the property name exactly, because binding listeners
    ''' compare it as text. Renaming a property without updating its call would leave listeners
    ''' watching a name that never fires.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
''' <summary>
''' The body of the reply to a release request.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/")>  _
Partial Public Class ReleaseReplyXml
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
Partial Public Class CourtJurisdictionORIType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The element name comes from the ID property, not from this field. A new element member added
    ''' beside ID needs its own XmlElement Order, since XmlSerializer refuses a type where only some
    ''' element members carry Order.
    ''' </summary>
    Private iDField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.iDField
        End Get
        Set
            ' Like the other setters, this stores first and then notifies. A handler that assigns
            ' ID again from inside the event would recurse without limit.
            Me.iDField = value
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class here declares its own PropertyChanged event and raiser rather than sharing a base
    ''' class. A change to how notifications are raised therefore has to be repeated in every class
    ''' that carries values.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
Partial Public Class OtherAgencyNumberType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3")>  _
Partial Public Class AddressUSStandardType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3")>  _
Partial Public Class TelephoneNumberBaseType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3")>  _
Partial Public Class CountryTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3")>  _
Partial Public Class MaritalStatusCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3")>  _
Partial Public Class ForeignLanguageTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.example/CourtXML/3")>  _
Partial Public Class DefendantTypePersonAssignedIDDetails
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.example/CourtXML/3")>  _
Partial Public Class DefendantTypePersonPhysicalDetails
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class TabChargeChargeTypeArrest
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class TabChargeChargeTypeReport
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Order 0 makes XmlSerializer write ReportingAgencyControlNumber before ReportingAgencyORI. On
    ''' reading, elements that arrive in a different order are not bound to these properties.
    ''' </summary>
    Private reportingAgencyControlNumberField As ControlNumberInType
    
    ''' <summary>
    ''' If either field is Nothing when the object is serialized, its element is left out and the
    ''' other one is still written.
    ''' </summary>
    Private reportingAgencyORIField As ReportingAgencyORIType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ReportingAgencyControlNumber() As ControlNumberInType
        Get
            Return Me.reportingAgencyControlNumberField
        End Get
        Set
            ' The setter stores the reference it is given, so the caller and this object share one
            ' ControlNumberInType instance, and later edits through either are seen by both.
            Me.reportingAgencyControlNumberField = value
            Me.RaisePropertyChanged("ReportingAgencyControlNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ReportingAgencyORI() As ReportingAgencyORIType
        Get
            Return Me.reportingAgencyORIField
        End Get
        Set
            ' Assigning Nothing here clears the element from later output and still raises
            ' PropertyChanged with the name ReportingAgencyORI.
            Me.reportingAgencyORIField = value
            Me.RaisePropertyChanged("ReportingAgencyORI")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements ties this event to INotifyPropertyChanged.PropertyChanged, so code that holds the
    ''' object only as the interface still receives these notifications.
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
Partial Public Class ReportingAgencyORIType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class has the same shape as CourtJurisdictionORIType but its own namespace. The
    ''' serializer treats the two as unrelated types, and one cannot stand in for the other in a
    ''' property typed as the other.
    ''' </summary>
    Private iDField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.iDField
        End Get
        Set
            ' An empty ID string is still written as an empty ID element, while Nothing drops the
            ' element.
            Me.iDField = value
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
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
Partial Public Class CommunityOfOffenseCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' XmlText makes this value the text content of whatever element holds the object, with no
    ''' child element of its own. For example, Value "ABC" becomes the text ABC between that
    ''' element's start and end tags.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            ' Nothing leaves the enclosing element empty rather than omitting it. Whether the
            ' enclosing element appears at all is decided by the member that holds this object.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The same stored-then-raised order holds here as in the other classes, so handlers always
    ''' observe the updated Value.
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
Partial Public Class ComplaintVehicleType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CitationAccidentTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class LanguageTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonSSNIDType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonDriverLicenseIDType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonFBIIDType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonStateIDType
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
