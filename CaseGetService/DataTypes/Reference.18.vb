' Holds the XML-serializable shapes for a charge's arrest and report details, the agencies and
' officers they name, the party a charge refers to, and a plea with its coded description.
' XmlSerializer fills these objects when it reads a document and reads their properties back when
' it writes one. The Order value on each element property fixes the sequence of child elements.
' Types nest by reference: arrest and report records point at agency-code, control-number and
' officer objects, and a plea points at a judge, a description and an amendment object. Every
' setter stores the new value first and then raises PropertyChanged with that property's own name,
' so a bound view or listener sees each assignment.
Option Strict On
Option Explicit On



'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetChargeTypeArrest
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held as a full Date, but the element is typed xs:date, so only the calendar day is written.
    ''' Any time portion is dropped on output and is zero after reading.
    ''' </summary>
    Private arrestDateField As Date
    
    ''' <summary>
    ''' Tells XmlSerializer whether ArrestDate is present. When False the element is left out on
    ''' writing, and the serializer sets it True when it reads the element. Assigning ArrestDate
    ''' does not touch this flag, so callers must set both or the date is silently not sent.
    ''' </summary>
    Private arrestDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Also a Date, but typed xs:time, so only the time of day is written. The date part of this
    ''' value carries no meaning from the document.
    ''' </summary>
    Private arrestTimeField As Date
    
    ''' <summary>
    ''' Same rule as the date flag: ArrestTime is omitted unless this is True, so the default time
    ''' is never sent by accident.
    ''' </summary>
    Private arrestTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference-typed members need no Specified flag, because the serializer omits the element
    ''' when the field is Nothing.
    ''' </summary>
    Private arrestingAgencyORIField As ArrestingAgencyCodeType
    
    Private arrestingAgencyControlNumberField As ControlNumberType
    
    ''' <summary>
    ''' Order 4 puts the officer element last, after the two agency elements. Order values must stay
    ''' unique within the class, and once any serialized element carries one, XmlSerializer requires
    ''' every element to carry one.
    ''' </summary>
    Private arrestingOfficialField As OfficerType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property ArrestDate() As Date
        Get
            Return Me.arrestDateField
        End Get
        Set
            Me.arrestDateField = value
            ' Raised only after the field is stored, so a handler that reads ArrestDate sees the
            ' new value. There is no equality check, so assigning the same date again still raises
            ' the event.
            Me.RaisePropertyChanged("ArrestDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ArrestDateSpecified() As Boolean
        Get
            Return Me.arrestDateFieldSpecified
        End Get
        Set
            Me.arrestDateFieldSpecified = value
            ' The flag raises its own notification, separate from ArrestDate's, so a listener
            ' tracking whether the date is present must also watch this name.
            Me.RaisePropertyChanged("ArrestDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=1)>  _
    Public Property ArrestTime() As Date
        Get
            Return Me.arrestTimeField
        End Get
        Set
            Me.arrestTimeField = value
            Me.RaisePropertyChanged("ArrestTime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ArrestTimeSpecified() As Boolean
        Get
            Return Me.arrestTimeFieldSpecified
        End Get
        Set
            Me.arrestTimeFieldSpecified = value
            Me.RaisePropertyChanged("ArrestTimeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ArrestingAgencyORI() As ArrestingAgencyCodeType
        Get
            Return Me.arrestingAgencyORIField
        End Get
        Set
            ' This replaces the whole agency object. Later edits to ID inside either the old or
            ' the new object raise PropertyChanged on that object, not on this record.
            Me.arrestingAgencyORIField = value
            Me.RaisePropertyChanged("ArrestingAgencyORI")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ArrestingAgencyControlNumber() As ControlNumberType
        Get
            Return Me.arrestingAgencyControlNumberField
        End Get
        Set
            Me.arrestingAgencyControlNumberField = value
            Me.RaisePropertyChanged("ArrestingAgencyControlNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property ArrestingOfficial() As OfficerType
        Get
            Return Me.arrestingOfficialField
        End Get
        Set
            Me.arrestingOfficialField = value
            Me.RaisePropertyChanged("ArrestingOfficial")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements the INotifyPropertyChanged contract; VB backs the event with the hidden
    ''' PropertyChangedEvent field that RaisePropertyChanged reads.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Copies the event's delegate into a local before testing it, so a handler removed on another
    ''' thread between the test and the call cannot leave Nothing to invoke. With no subscribers the
    ''' call does nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' The sender is this record, and the argument carries the name passed in. Each setter
            ' passes its own property name so that binding code can match it.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class ArrestingAgencyCodeType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The agency identifier is held as text and written as a child element, not as an attribute.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same copy-then-test pattern as in the arrest record. Each class keeps its own copy because
    ''' none of them shares a base type beyond Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class OfficerType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held by reference, omitted when Nothing, and written before the name because of Order 0.
    ''' </summary>
    Private officerBadgeNumberField As OfficerBadgeNumberType
    
    ''' <summary>
    ''' A Nothing name leaves the element out, while an empty string writes an empty element.
    ''' </summary>
    Private officerNameTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property OfficerNameText() As String
        Get
            Return Me.officerNameTextField
        End Get
        Set
            Me.officerNameTextField = value
            Me.RaisePropertyChanged("OfficerNameText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same guarded raise as in the other classes; listeners receive this officer object as the
    ''' sender, not the arrest or report record that holds it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetChargeTypeReport
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Mirrors the arrest record's agency, control-number and officer trio but uses
    ''' ReportingAgencyCodeType. An arrest agency object therefore cannot be assigned here, even
    ''' though both types hold only an ID.
    ''' </summary>
    Private reportingAgencyORIField As ReportingAgencyCodeType
    
    Private reportingAgencyControlNumberField As ControlNumberType
    
    ''' <summary>
    ''' Uses the same OfficerType as ArrestingOfficial, so badge and name are laid out identically
    ''' in both places.
    ''' </summary>
    Private reportingOfficialField As OfficerType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ReportingAgencyORI() As ReportingAgencyCodeType
        Get
            Return Me.reportingAgencyORIField
        End Get
        Set
            Me.reportingAgencyORIField = value
            ' As with the arrest record, only replacing the officer object raises here. Changing
            ' the officer's own badge or name raises on the officer.
            Me.RaisePropertyChanged("ReportingAgencyORI")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ReportingOfficial() As OfficerType
        Get
            Return Me.reportingOfficialField
        End Get
        Set
            Me.reportingOfficialField = value
            Me.RaisePropertyChanged("ReportingOfficial")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class ReportingAgencyCodeType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same shape as ArrestingAgencyCodeType, kept as a separate type because each maps to its own
    ''' schema type and must keep the ID element at Order 0.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class ChargeSubjectReferenceType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept as a String even though the attribute is typed positiveInteger, so no numeric
    ''' conversion happens in this class. A value such as "3" is written unchanged as the partyKey
    ''' attribute, and the text read is stored as is.
    ''' </summary>
    Private partyKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            ' Serialized as an attribute on the element rather than as a child element, and left
            ' out when the field is Nothing.
            Return Me.partyKeyField
        End Get
        Set
            Me.partyKeyField = value
            ' The notification name is the lower-case property name, matching the declaration, so
            ' listeners comparing names must match that case exactly.
            Me.RaisePropertyChanged("partyKey")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PleaType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' PleaDate has no Specified companion, so it is always written. An unassigned plea therefore
    ''' writes Date.MinValue, which appears as 0001-01-01.
    ''' </summary>
    Private pleaDateField As Date
    
    ''' <summary>
    ''' Held by reference and omitted when Nothing; its element sits second because of Order 1.
    ''' </summary>
    Private pleaJudgeField As JudicialOfficialType
    
    ''' <summary>
    ''' Marked IsNullable, so a Nothing description is written as an empty element carrying
    ''' xsi:nil="true" instead of being dropped, and such an element reads back as Nothing.
    ''' </summary>
    Private pleaDescriptionTextField As PleaDescriptionCodeTextType
    
    ''' <summary>
    ''' Free text, omitted when Nothing; an empty string still writes an empty element.
    ''' </summary>
    Private pleaCommentField As String
    
    ''' <summary>
    ''' Last element by Order 4, held by reference and omitted when Nothing.
    ''' </summary>
    Private pleaAmendedField As PleaAmendedType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property PleaDate() As Date
        Get
            Return Me.pleaDateField
        End Get
        Set
            Me.pleaDateField = value
            Me.RaisePropertyChanged("PleaDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PleaJudge() As JudicialOfficialType
        Get
            Return Me.pleaJudgeField
        End Get
        Set
            Me.pleaJudgeField = value
            Me.RaisePropertyChanged("PleaJudge")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property PleaDescriptionText() As PleaDescriptionCodeTextType
        Get
            Return Me.pleaDescriptionTextField
        End Get
        Set
            Me.pleaDescriptionTextField = value
            Me.RaisePropertyChanged("PleaDescriptionText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property PleaComment() As String
        Get
            Return Me.pleaCommentField
        End Get
        Set
            Me.pleaCommentField = value
            Me.RaisePropertyChanged("PleaComment")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property PleaAmended() As PleaAmendedType
        Get
            Return Me.pleaAmendedField
        End Get
        Set
            Me.pleaAmendedField = value
            Me.RaisePropertyChanged("PleaAmended")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same guarded raise as in the other classes. Each plea object notifies only about its own
    ''' five properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PleaDescriptionCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as the code attribute on the description element, while Value supplies that
    ''' element's text content, so one element carries both the code and its wording.
    ''' </summary>
    Private codeField As String
    
    ''' <summary>
    ''' XmlText places this string directly inside the element, so this type cannot also have child
    ''' elements.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            ' The right-hand value is the setter's implicit parameter; inside this setter it
            ' refers to that parameter, not to the Value property, even though VB ignores case.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same delegate copy and null test as elsewhere; a change to code or Value is reported with
    ''' this description object as the sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
