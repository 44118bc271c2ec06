
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
System.SerializableAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CourtCalendarNameCodeTextType
   Inherits Object
   Implements System.ComponentModel.INotifyPropertyChanged
   
   ''' <summary>
   ''' Written as the code attribute of the element, so a Nothing value here leaves the attribute
   ''' out of the serialized XML rather than writing an empty one.
   ''' </summary>
   Private codeField As String
   
   ''' <summary>
   ''' Value maps to the element's inner text through XmlText, so one instance serializes as a
   ''' single element with a code attribute and plain text content, and has no child elements.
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
           ' Raised on every assignment, even when the new value equals the old one, so listeners
           ' cannot assume that a notification means the data really changed.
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
           Me.valueField = value
           Me.RaisePropertyChanged("Value")
       End Set
   End Property
   
   ''' <summary>
   ''' Visual Basic creates a hidden PropertyChangedEvent delegate field for this declaration, and
   ''' RaisePropertyChanged reads that field directly instead of using RaiseEvent.
   ''' </summary>
   Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
   
   Protected Sub RaisePropertyChanged(ByVal propertyName As String)
       ' Copying the delegate into a local before testing it means a handler removed on another
       ' thread between the check and the call cannot leave a null reference to invoke.
       Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
       ' With no subscribers the delegate is Nothing, so a setter then only stores its value and
       ' raises nothing.
       If (Not (propertyChanged) Is Nothing) Then
           ' The name passed in must match the public property name exactly, including its case,
           ' since bound listeners use it to decide which value to reread.
           propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
       End If
   End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class SettingType
   Inherits Object
   Implements System.ComponentModel.INotifyPropertyChanged
   
   ''' <summary>
   ''' Child elements are written in the order given by the Order values 0 through 7 on the
   ''' properties, not in the order of these fields, and any field left as Nothing is omitted from
   ''' the output.
   ''' </summary>
   Private courtCalendarNameTextField As CourtCalendarNameCodeTextType
   
   Private courtSessionNameTextField As SettingTypeCourtSessionNameText
   
   ''' <summary>
   ''' Groups the start and the optional end time into one nested element, so both times travel
   ''' together with this setting.
   ''' </summary>
   Private hearingDateTimesField As SettingTypeHearingDateTimes
   
   Private settingStatusField As HearingStatusType
   
   Private hearingLocationField As HearingLocationCodeTextType
   
   Private presidingJudgeField As JudicialOfficialType
   
   ''' <summary>
   ''' A plain Boolean with no matching Specified flag, so it is always written, as false when it
   ''' was never set.
   ''' </summary>
   Private interpreterRequiredField As Boolean
   
   Private interpreterLanguageField As LanguageTypeCodeTextType
   
   ''' <summary>
   ''' Kept as a string even though the attribute is declared positiveInteger; nothing in this class
   ''' checks that the text is numeric or greater than zero.
   ''' </summary>
   Private settingKeyField As String
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
   Public Property CourtCalendarNameText() As CourtCalendarNameCodeTextType
       Get
           Return Me.courtCalendarNameTextField
       End Get
       Set
           Me.courtCalendarNameTextField = value
           Me.RaisePropertyChanged("CourtCalendarNameText")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
   Public Property CourtSessionNameText() As SettingTypeCourtSessionNameText
       Get
           Return Me.courtSessionNameTextField
       End Get
       Set
           Me.courtSessionNameTextField = value
           Me.RaisePropertyChanged("CourtSessionNameText")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
   Public Property HearingDateTimes() As SettingTypeHearingDateTimes
       Get
           Return Me.hearingDateTimesField
       End Get
       Set
           Me.hearingDateTimesField = value
           Me.RaisePropertyChanged("HearingDateTimes")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
   Public Property SettingStatus() As HearingStatusType
       Get
           Return Me.settingStatusField
       End Get
       Set
           Me.settingStatusField = value
           Me.RaisePropertyChanged("SettingStatus")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
   Public Property HearingLocation() As HearingLocationCodeTextType
       Get
           Return Me.hearingLocationField
       End Get
       Set
           Me.hearingLocationField = value
           Me.RaisePropertyChanged("HearingLocation")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
   Public Property PresidingJudge() As JudicialOfficialType
       Get
           Return Me.presidingJudgeField
       End Get
       Set
           Me.presidingJudgeField = value
           Me.RaisePropertyChanged("PresidingJudge")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
   Public Property InterpreterRequired() As Boolean
       Get
           Return Me.interpreterRequiredField
       End Get
       Set
           Me.interpreterRequiredField = value
           Me.RaisePropertyChanged("InterpreterRequired")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
   Public Property InterpreterLanguage() As LanguageTypeCodeTextType
       Get
           Return Me.interpreterLanguageField
       End Get
       Set
           Me.interpreterLanguageField = value
           ' No setter ties this to InterpreterRequired, so a language can be present while
           ' InterpreterRequired is false, or absent while it is true.
           Me.RaisePropertyChanged("InterpreterLanguage")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
   Public Property settingKey() As String
       Get
           Return Me.settingKeyField
       End Get
       Set
           Me.settingKeyField = value
           Me.RaisePropertyChanged("settingKey")
       End Set
   End Property
   
   Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
   
   Protected Sub RaisePropertyChanged(ByVal propertyName As String)
       ' Each class here that does not inherit from another declares its own event and raiser;
       ' only HearingTrialSettingType reuses a base class's raiser.
       Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
       If (Not (propertyChanged) Is Nothing) Then
           propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
       End If
   End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class SettingTypeCourtSessionNameText
   Inherits Object
   Implements System.ComponentModel.INotifyPropertyChanged
   
   ''' <summary>
   ''' sessionKey, sessionTypeCode and sessionTypeText all become attributes of the
   ''' CourtSessionNameText element and Value becomes its text, so the whole session name is carried
   ''' in that single element, whose type is defined inline in the schema as an anonymous type.
   ''' </summary>
   Private sessionKeyField As String
   
   Private sessionTypeCodeField As String
   
   Private sessionTypeTextField As String
   
   Private valueField As String
   
   '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
   Public Property sessionKey() As String
       Get
           ' Like settingKey, this positiveInteger attribute is held as a string and is not
           ' checked here.
           Return Me.sessionKeyField
       End Get
       Set
           Me.sessionKeyField = value
           Me.RaisePropertyChanged("sessionKey")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
   Public Property sessionTypeCode() As String
       Get
           Return Me.sessionTypeCodeField
       End Get
       Set
           Me.sessionTypeCodeField = value
           Me.RaisePropertyChanged("sessionTypeCode")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
   Public Property sessionTypeText() As String
       Get
           Return Me.sessionTypeTextField
       End Get
       Set
           Me.sessionTypeTextField = value
           Me.RaisePropertyChanged("sessionTypeText")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
   Public Property Value() As String
       Get
           Return Me.valueField
       End Get
       Set
           Me.valueField = value
           Me.RaisePropertyChanged("Value")
       End Set
   End Property
   
   Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
   
   Protected Sub RaisePropertyChanged(ByVal propertyName As String)
       Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
       If (Not (propertyChanged) Is Nothing) Then
           propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
       End If
   End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class SettingTypeHearingDateTimes
   Inherits Object
   Implements System.ComponentModel.INotifyPropertyChanged
   
   ''' <summary>
   ''' Date is a value type, so the start time is always serialized; an instance whose start was
   ''' never set writes the default minimum date.
   ''' </summary>
   Private hearingDatetimeStartField As Date
   
   ''' <summary>
   ''' The end time is written only when HearingDatetimeEndSpecified is True; otherwise this value
   ''' is ignored on output whatever it holds.
   ''' </summary>
   Private hearingDatetimeEndField As Date
   
   ''' <summary>
   ''' Follows the XmlSerializer convention of a member name plus Specified: the serializer reads it
   ''' to decide whether to emit HearingDatetimeEnd and sets it to True when that element is present
   ''' on input.
   ''' </summary>
   Private hearingDatetimeEndFieldSpecified As Boolean
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
   Public Property HearingDatetimeStart() As Date
       Get
           Return Me.hearingDatetimeStartField
       End Get
       Set
           Me.hearingDatetimeStartField = value
           Me.RaisePropertyChanged("HearingDatetimeStart")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
   Public Property HearingDatetimeEnd() As Date
       Get
           Return Me.hearingDatetimeEndField
       End Get
       Set
           ' Assigning an end time does not set the Specified flag; for example, setting the end
           ' to 17:00 while the flag stays False produces XML containing only
           ' HearingDatetimeStart, so callers must also set HearingDatetimeEndSpecified to True.
           Me.hearingDatetimeEndField = value
           Me.RaisePropertyChanged("HearingDatetimeEnd")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
   Public Property HearingDatetimeEndSpecified() As Boolean
       Get
           Return Me.hearingDatetimeEndFieldSpecified
       End Get
       Set
           Me.hearingDatetimeEndFieldSpecified = value
           ' This notification is separate from the one for HearingDatetimeEnd, so a listener
           ' watching only the end time is not told when the end is switched on or off.
           Me.RaisePropertyChanged("HearingDatetimeEndSpecified")
       End Set
   End Property
   
   Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
   
   Protected Sub RaisePropertyChanged(ByVal propertyName As String)
       Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
       If (Not (propertyChanged) Is Nothing) Then
           propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
       End If
   End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class HearingTypeCodeTextType
   Inherits Object
   Implements System.ComponentModel.INotifyPropertyChanged
   
   ''' <summary>
   ''' Has the same shape as CourtCalendarNameCodeTextType, a code attribute plus text content, but
   ''' under its own XML type name, so the two classes cannot be swapped in serialized data.
   ''' </summary>
   Private codeField As String
   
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
           Me.valueField = value
           Me.RaisePropertyChanged("Value")
       End Set
   End Property
   
   Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
   
   Protected Sub RaisePropertyChanged(ByVal propertyName As String)
       Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
       If (Not (propertyChanged) Is Nothing) Then
           propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
       End If
   End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
System.Xml.Serialization.XmlIncludeAttribute(GetType(HearingTrialSettingType))>  _
Partial Public Class HearingTrialType
   Inherits Object
   Implements System.ComponentModel.INotifyPropertyChanged
   
   ''' <summary>
   ''' CourtName, JudicialAgencyORI and HearingTypeText are written in that order because of their
   ''' Order values, with hearingKey as an attribute of the same element; because of the XmlInclude
   ''' on this class, a HearingTrialSettingType can sit wherever a HearingTrialType is declared, and
   ''' the serializer marks it with an xsi:type attribute.
   ''' </summary>
   Private courtNameField As CourtLocationCodeTextType
   
   Private judicialAgencyORIField As HearingTrialTypeJudicialAgencyORI
   
   Private hearingTypeTextField As HearingTypeCodeTextType
   
   ''' <summary>
   ''' Another positiveInteger attribute kept as an unchecked string.
   ''' </summary>
   Private hearingKeyField As String
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
   Public Property CourtName() As CourtLocationCodeTextType
       Get
           Return Me.courtNameField
       End Get
       Set
           Me.courtNameField = value
           Me.RaisePropertyChanged("CourtName")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
   Public Property JudicialAgencyORI() As HearingTrialTypeJudicialAgencyORI
       Get
           Return Me.judicialAgencyORIField
       End Get
       Set
           Me.judicialAgencyORIField = value
           Me.RaisePropertyChanged("JudicialAgencyORI")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
   Public Property HearingTypeText() As HearingTypeCodeTextType
       Get
           Return Me.hearingTypeTextField
       End Get
       Set
           Me.hearingTypeTextField = value
           Me.RaisePropertyChanged("HearingTypeText")
       End Set
   End Property
   
   '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
   Public Property hearingKey() As String
       Get
           Return Me.hearingKeyField
       End Get
       Set
           Me.hearingKeyField = value
           Me.RaisePropertyChanged("hearingKey")
       End Set
   End Property
   
   Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
   
   ''' <summary>
   ''' Declared Protected so that HearingTrialSettingType can call it, which sends the derived
   ''' class's notifications out through this class's PropertyChanged event.
   ''' </summary>
   Protected Sub RaisePropertyChanged(ByVal propertyName As String)
       Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
       If (Not (propertyChanged) Is Nothing) Then
           propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
       End If
   End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class HearingTrialTypeJudicialAgencyORI
   Inherits Object
   Implements System.ComponentModel.INotifyPropertyChanged
   
   ''' <summary>
   ''' The ID is written as a child element rather than as an attribute or text, so this wrapper
   ''' serializes as an element that contains a single ID element.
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
       Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
       If (Not (propertyChanged) Is Nothing) Then
           propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
       End If
   End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class HearingTrialSettingType
   Inherits HearingTrialType
   
   ''' <summary>
   ''' Each array item becomes its own Setting element placed directly in the parent, with no
   ''' wrapping element around them; a Nothing or empty array writes no Setting elements.
   ''' </summary>
   Private settingField() As HearingTrialSettingTypeSetting
   
   '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Setting", Order:=0)>  _
   Public Property Setting() As HearingTrialSettingTypeSetting()
       Get
           ' Returns the stored array itself, so changing one of its items through this reference
           ' raises no change notification.
           Return Me.settingField
       End Get
       Set
           ' Only replacing the whole array raises a notification, so adding a setting means
           ' building a new array and assigning it here.
           Me.settingField = value
           ' Goes through the base class's protected raiser because Visual Basic does not let a
           ' derived class use RaiseEvent on an event declared in its base class.
           Me.RaisePropertyChanged("Setting")
       End Set
   End Property
End Class
