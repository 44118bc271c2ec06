' Defines the object graph a citation document is read into and written from as XML. A top-level
' document holds a filing with two agency identifier wrappers, one citation and a flat run of
' charges, and the citation in turn holds offense dates and times, the issuing agency, the
' incident details and the citee. Each class maps to elements in one XML namespace, and the Order
' values pin the child element sequence so the serializer reads and writes in schema order. Every
' class implements INotifyPropertyChanged the same way: each setter stores the new value and then
' raises PropertyChanged with the property's name, with no equality check. Optional value-typed
' elements are paired with ignored Specified flags that decide whether the element appears at all.
Option Strict On
Option Explicit On


''' <summary>
''' Root of the graph: Filing, Citation and Charge are written as child elements in Order 0, 1 and
''' 2, while citationKey goes out as an XML attribute on this element rather than as a child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetCitationDocumentType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Child objects are held by reference, so one Filing instance assigned to two documents is
    ''' shared, and editing it shows up in both.
    ''' </summary>
    Private filingField As CaseGetCitationDocumentTypeFiling
    
    Private citationField As CaseGetCitationDocumentTypeCitation
    
    ''' <summary>
    ''' Each array entry becomes its own sibling Charge element after Citation, with no wrapping
    ''' list element, because the property uses XmlElement rather than XmlArray; a Nothing or empty
    ''' array writes no Charge elements.
    ''' </summary>
    Private chargeField() As CaseGetCitationChargeType
    
    ''' <summary>
    ''' Held as a String even though the schema type is positiveInteger, so this class does no range
    ''' check; a value such as "0" or "abc" is stored as given.
    ''' </summary>
    Private citationKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Filing() As CaseGetCitationDocumentTypeFiling
        Get
            Return Me.filingField
        End Get
        Set
            Me.filingField = value
            ' Notification follows the store, so a handler that reads Filing sees the new value;
            ' assigning Nothing or the same object again still raises the event.
            Me.RaisePropertyChanged("Filing")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Citation() As CaseGetCitationDocumentTypeCitation
        Get
            Return Me.citationField
        End Get
        Set
            Me.citationField = value
            Me.RaisePropertyChanged("Citation")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Charge", Order:=2)>  _
    Public Property Charge() As CaseGetCitationChargeType()
        Get
            Return Me.chargeField
        End Get
        Set
            Me.chargeField = value
            ' Only replacing the whole array notifies; writing into an element of the existing
            ' array runs no setter and raises nothing.
            Me.RaisePropertyChanged("Charge")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property citationKey() As String
        Get
            Return Me.citationKeyField
        End Get
        Set
            Me.citationKeyField = value
            ' The notified name is the lower-camel property name exactly, so handlers that filter
            ' on the name string must match that casing.
            Me.RaisePropertyChanged("citationKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own event and raiser instead of sharing a base, so every type keeps
    ''' a separate handler list.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' With no subscribers RaiseEvent does nothing, so objects filled in by the deserializer
        ' can be set freely before anyone listens.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetCitationDocumentTypeFiling
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Anonymous in the schema, so this type appears only as the inline content of Filing; the
    ''' prosecuting agency identifier is written before the court jurisdiction identifier.
    ''' </summary>
    Private prosecutingAgencyORIField As ProsecutingAgencyORIType
    
    Private courtJurisdictionORIField As CourtJurisdictionORIType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ProsecutingAgencyORI() As ProsecutingAgencyORIType
        Get
            Return Me.prosecutingAgencyORIField
        End Get
        Set
            Me.prosecutingAgencyORIField = value
            ' Replacing the wrapper object notifies here, but changing its ID raises only the
            ' wrapper's own event, not this one.
            Me.RaisePropertyChanged("ProsecutingAgencyORI")
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ProsecutingAgencyORIType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The identifier goes into a child ID element rather than the element's text, so
    ''' ProsecutingAgencyORI is written as a container holding one ID element.
    ''' </summary>
    Private idField As String
    
    '''<remarks/>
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
        ' Handlers receive this wrapper as sender, so a listener on the parent Filing must
        ' subscribe here separately to hear ID changes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetCitationDocumentTypeCitation
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The citation's eight elements run in Order 0 to 7; OffenseTime and IssuingMethodText are the
    ''' only ones with presence flags, and the flags sit outside that order because they are ignored
    ''' by the serializer.
    ''' </summary>
    Private citationNumberField As CitationNumberType
    
    ''' <summary>
    ''' With DataType date only the calendar part is written and any time of day is dropped; there
    ''' is no Specified flag, so an unset field is still written, as the default Date value.
    ''' </summary>
    Private offenseDateField As Date
    
    ''' <summary>
    ''' With DataType time only the time of day is written, so a value of 14:30 on any day produces
    ''' the same element text.
    ''' </summary>
    Private offenseTimeField As Date
    
    ''' <summary>
    ''' Decides whether OffenseTime is written: with this False a stored 14:30 is left out of the
    ''' XML, and on reading, the serializer sets it True only when the element was present;
    ''' assigning OffenseTime alone never sets it.
    ''' </summary>
    Private offenseTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same date-only handling as OffenseDate, and likewise always written even when never
    ''' assigned.
    ''' </summary>
    Private ticketDateField As Date
    
    Private issuingAgencyORIField As IssuingAgencyORIType
    
    Private issuingMethodTextField As CaseGetCitationDocumentTypeCitationIssuingMethodText
    
    ''' <summary>
    ''' Controls whether IssuingMethodText is emitted; the stored value alone does not decide
    ''' presence, so code that sets the method must also set this flag or the element is dropped.
    ''' </summary>
    Private issuingMethodTextFieldSpecified As Boolean
    
    Private incidentField As CaseGetCitationDocumentTypeCitationIncident
    
    Private citeeField As CaseGetCitationDocumentTypeCitationCitee
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CitationNumber() As CitationNumberType
        Get
            Return Me.citationNumberField
        End Get
        Set
            Me.citationNumberField = value
            Me.RaisePropertyChanged("CitationNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property OffenseDate() As Date
        Get
            Return Me.offenseDateField
        End Get
        Set
            Me.offenseDateField = value
            Me.RaisePropertyChanged("OffenseDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=2)>  _
    Public Property OffenseTime() As Date
        Get
            Return Me.offenseTimeField
        End Get
        Set
            Me.offenseTimeField = value
            Me.RaisePropertyChanged("OffenseTime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OffenseTimeSpecified() As Boolean
        Get
            Return Me.offenseTimeFieldSpecified
        End Get
        Set
            Me.offenseTimeFieldSpecified = value
            ' The flag notifies like any other property, separately from OffenseTime, so a caller
            ' that sets both raises two events.
            Me.RaisePropertyChanged("OffenseTimeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=3)>  _
    Public Property TicketDate() As Date
        Get
            Return Me.ticketDateField
        End Get
        Set
            Me.ticketDateField = value
            Me.RaisePropertyChanged("TicketDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property IssuingAgencyORI() As IssuingAgencyORIType
        Get
            Return Me.issuingAgencyORIField
        End Get
        Set
            Me.issuingAgencyORIField = value
            Me.RaisePropertyChanged("IssuingAgencyORI")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property IssuingMethodText() As CaseGetCitationDocumentTypeCitationIssuingMethodText
        Get
            Return Me.issuingMethodTextField
        End Get
        Set
            Me.issuingMethodTextField = value
            Me.RaisePropertyChanged("IssuingMethodText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IssuingMethodTextSpecified() As Boolean
        Get
            Return Me.issuingMethodTextFieldSpecified
        End Get
        Set
            Me.issuingMethodTextFieldSpecified = value
            ' Kept out of the XML by XmlIgnore; it only steers whether element Order 5 is written.
            Me.RaisePropertyChanged("IssuingMethodTextSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property Incident() As CaseGetCitationDocumentTypeCitationIncident
        Get
            Return Me.incidentField
        End Get
        Set
            Me.incidentField = value
            Me.RaisePropertyChanged("Incident")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property Citee() As CaseGetCitationDocumentTypeCitationCitee
        Get
            Return Me.citeeField
        End Get
        Set
            Me.citeeField = value
            ' Last of the citation's children, written after Incident.
            Me.RaisePropertyChanged("Citee")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class IssuingAgencyORIType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private idField As String
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetCitationDocumentTypeCitationIncident
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Four elements here (weather, property damage, accident damage, community of offense) are
    ''' IsNullable, so when they are Nothing they are written as empty elements marked xsi:nil; the
    ''' remaining reference properties are simply omitted when Nothing.
    ''' </summary>
    Private weatherConditionTextField As WeatherConditionCodeTextType
    
    Private propertyDamageTextField As PropertyDamageTypeCodeTextType
    
    Private accidentDamageTextField As CitationAccidentTypeCodeTextType
    
    ''' <summary>
    ''' Free text with no length or format rule applied in this class.
    ''' </summary>
    Private offenseLocationTextField As String
    
    Private officerBadgeNumberField As OfficerBadgeNumberType
    
    Private officerNameTextField As String
    
    Private reportingAgencyControlNumberField As ControlNumberType
    
    Private communityOfOffenseTextField As CommunityOfOffenseCodeTextType
    
    Private appearByField As CaseGetCitationDocumentTypeCitationIncidentAppearBy
    
    ''' <summary>
    ''' Unlike the anonymous nested types in this graph, the vehicle uses a named type, so the same
    ''' type may appear elsewhere in the schema.
    ''' </summary>
    Private vehicleField As CaseGetVehicleType
    
    Private parkingSpaceField As CaseGetCitationDocumentTypeCitationIncidentParkingSpace
    
    Private officerCommentTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property WeatherConditionText() As WeatherConditionCodeTextType
        Get
            Return Me.weatherConditionTextField
        End Get
        Set
            Me.weatherConditionTextField = value
            ' Assigning Nothing both clears the value and, on the next write, causes the
            ' nil-marked element to be emitted rather than left out.
            Me.RaisePropertyChanged("WeatherConditionText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property PropertyDamageText() As PropertyDamageTypeCodeTextType
        Get
            Return Me.propertyDamageTextField
        End Get
        Set
            Me.propertyDamageTextField = value
            Me.RaisePropertyChanged("PropertyDamageText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property AccidentDamageText() As CitationAccidentTypeCodeTextType
        Get
            Return Me.accidentDamageTextField
        End Get
        Set
            Me.accidentDamageTextField = value
            Me.RaisePropertyChanged("AccidentDamageText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property OffenseLocationText() As String
        Get
            Return Me.offenseLocationTextField
        End Get
        Set
            Me.offenseLocationTextField = value
            Me.RaisePropertyChanged("OffenseLocationText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property OfficerBadgeNumber() As OfficerBadgeNumberType
        Get
            Return Me.officerBadgeNumberField
        End Get
        Set
            Me.officerBadgeNumberField = value
            Me.RaisePropertyChanged("OfficerBadgeNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property OfficerNameText() As String
        Get
            Return Me.officerNameTextField
        End Get
        Set
            Me.officerNameTextField = value
            Me.RaisePropertyChanged("OfficerNameText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property ReportingAgencyControlNumber() As ControlNumberType
        Get
            Return Me.reportingAgencyControlNumberField
        End Get
        Set
            Me.reportingAgencyControlNumberField = value
            Me.RaisePropertyChanged("ReportingAgencyControlNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CommunityOfOffenseText() As CommunityOfOffenseCodeTextType
        Get
            Return Me.communityOfOffenseTextField
        End Get
        Set
            Me.communityOfOffenseTextField = value
            ' Nullable like the first three elements, though it sits at Order 7 between the
            ' control number and AppearBy.
            Me.RaisePropertyChanged("CommunityOfOffenseText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property AppearBy() As CaseGetCitationDocumentTypeCitationIncidentAppearBy
        Get
            Return Me.appearByField
        End Get
        Set
            Me.appearByField = value
            Me.RaisePropertyChanged("AppearBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property Vehicle() As CaseGetVehicleType
        Get
            Return Me.vehicleField
        End Get
        Set
            Me.vehicleField = value
            Me.RaisePropertyChanged("Vehicle")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property ParkingSpace() As CaseGetCitationDocumentTypeCitationIncidentParkingSpace
        Get
            Return Me.parkingSpaceField
        End Get
        Set
            Me.parkingSpaceField = value
            ' Order 10 places the parking space after the vehicle and before the officer comment,
            ' whatever order callers set them in.
            Me.RaisePropertyChanged("ParkingSpace")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property OfficerCommentText() As String
        Get
            Return Me.officerCommentTextField
        End Get
        Set
            Me.officerCommentTextField = value
            ' Final element of the incident at Order 11; a Nothing value omits it because it is
            ' not marked nullable.
            Me.RaisePropertyChanged("OfficerCommentText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same raiser as the other classes; the sender is the incident itself, so listeners on the
        ' citation do not hear changes made inside it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
