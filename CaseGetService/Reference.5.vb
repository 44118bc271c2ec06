' Holds the XML data classes for a party and its personal details, from addresses, phones and
' email up to birth, citizenship, language, group, employer and school, so that XmlSerializer can
' read and write them in one namespace and a fixed element order. PartyDetailType extends
' PartyNameAddressPhoneEmailType, and its properties hold instances of the smaller classes here,
' so one serialized party becomes one nested element tree. Every setter stores its value and then
' raises PropertyChanged with the property's name, which lets bound views follow edits. Optional
' value-type members come with a paired Specified flag that the serializer checks before writing
' and sets when it reads that member.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(WarrantSubjectType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseDefendantType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BondSubjectType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChildNonDelinquentType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChildDelinquentType))>  _
Partial Public Class PartyDetailType
    Inherits PartyNameAddressPhoneEmailType
    
    ''' <summary>
    ''' Written as repeated Group sibling elements with no wrapper element. Both Nothing and an
    ''' empty array write no Group element, and reading a party without any Group leaves this
    ''' Nothing rather than an empty array.
    ''' </summary>
    Private groupField() As GroupType
    
    ''' <summary>
    ''' Any number of PersonBirthDate elements may appear, and each entry carries its own optional
    ''' currentBirthdate attribute.
    ''' </summary>
    Private personBirthDateField() As PartyDetailTypePersonBirthDate
    
    ''' <summary>
    ''' A single optional child element. Nothing omits PersonBirthLocation from the output entirely.
    ''' </summary>
    Private personBirthLocationField As PartyDetailTypePersonBirthLocation
    
    ''' <summary>
    ''' Holds Date.MinValue until it is set. The value only reaches the XML when
    ''' partyDeathDateFieldSpecified is True.
    ''' </summary>
    Private partyDeathDateField As Date
    
    ''' <summary>
    ''' A Date can never be Nothing, so this flag is the only thing that tells a missing death date
    ''' apart from a real one.
    ''' </summary>
    Private partyDeathDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A code attribute plus text content. See CountryTypeCodeTextType.
    ''' </summary>
    Private personCitizenshipTextField As CountryTypeCodeTextType
    
    ''' <summary>
    ''' Shares the code-plus-text shape of CountryTypeCodeTextType but is a separate class.
    ''' </summary>
    Private maritalStatusTextField As MaritalStatusCodeTextType
    
    ''' <summary>
    ''' Items are ForeignLanguageTextType, so each language entry can carry its own
    ''' primaryLanguageIndicator. Nothing here checks how many entries set that indicator.
    ''' </summary>
    Private foreignLanguageTextField() As ForeignLanguageTextType
    
    ''' <summary>
    ''' Reads as False both when the element was absent and when it said false. Only
    ''' interpreterNeededIndicatorFieldSpecified separates those two cases.
    ''' </summary>
    Private interpreterNeededIndicatorField As Boolean
    
    ''' <summary>
    ''' Must be True for InterpreterNeededIndicator to be written at all, even when the indicator is
    ''' True.
    ''' </summary>
    Private interpreterNeededIndicatorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds a partyKey attribute plus text. It is paired with currentSchoolIdentifierField, which
    ''' has the same shape.
    ''' </summary>
    Private currentEmployerIdentifierField As PartyDetailTypeCurrentEmployerIdentifier
    
    Private currentSchoolIdentifierField As PartyDetailTypeCurrentSchoolIdentifier
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Group", Order:=0)>  _
    Public Property Group() As GroupType()
        Get
            Return Me.groupField
        End Get
        Set
            ' Keeps the caller's array reference, so later changes to that array's elements alter
            ' this object without raising PropertyChanged.
            Me.groupField = value
            ' RaisePropertyChanged comes from the base class chain, because
            ' PartyNameAddressPhoneEmailType declares none. It fires even when the same array is
            ' assigned again.
            Me.RaisePropertyChanged("Group")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonBirthDate", Order:=1)>  _
    Public Property PersonBirthDate() As PartyDetailTypePersonBirthDate()
        Get
            ' Returns the stored array itself, so a caller that changes an element changes this
            ' party directly.
            Return Me.personBirthDateField
        End Get
        Set
            ' Replacing the whole array is the only way to get a PersonBirthDate notification.
            ' Adding or editing entries in place raises nothing.
            Me.personBirthDateField = value
            Me.RaisePropertyChanged("PersonBirthDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property PersonBirthLocation() As PartyDetailTypePersonBirthLocation
        Get
            ' Callers must check for Nothing before reaching LocationAddress, because this is
            ' Nothing whenever the element was absent.
            Return Me.personBirthLocationField
        End Get
        Set
            Me.personBirthLocationField = value
            Me.RaisePropertyChanged("PersonBirthLocation")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=3)>  _
    Public Property PartyDeathDate() As Date
        Get
            ' Returns the date as stored, including any time of day. The DataType "date" mapping
            ' writes only the calendar day, so a value set at 15:30 comes back at midnight after a
            ' round trip.
            Return Me.partyDeathDateField
        End Get
        Set
            ' Setting the date does not touch PartyDeathDateSpecified. Unless callers set both,
            ' the date is left out of the XML without any error.
            Me.partyDeathDateField = value
            Me.RaisePropertyChanged("PartyDeathDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PartyDeathDateSpecified() As Boolean
        Get
            ' XmlSerializer consults this before writing PartyDeathDate and sets it to True when
            ' it reads that element. It is marked XmlIgnore so it never appears in the XML itself.
            Return Me.partyDeathDateFieldSpecified
        End Get
        Set
            ' Clearing this flag drops PartyDeathDate from the output but leaves the stored date
            ' in partyDeathDateField.
            Me.partyDeathDateFieldSpecified = value
            Me.RaisePropertyChanged("PartyDeathDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property PersonCitizenshipText() As CountryTypeCodeTextType
        Get
            ' Order:=4 places this element after PartyDeathDate and before MaritalStatusText in
            ' both the output and the expected input.
            Return Me.personCitizenshipTextField
        End Get
        Set
            Me.personCitizenshipTextField = value
            Me.RaisePropertyChanged("PersonCitizenshipText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property MaritalStatusText() As MaritalStatusCodeTextType
        Get
            ' Nothing means no MaritalStatusText element. An instance whose code and Value are
            ' both Nothing still writes an empty element.
            Return Me.maritalStatusTextField
        End Get
        Set
            Me.maritalStatusTextField = value
            Me.RaisePropertyChanged("MaritalStatusText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ForeignLanguageText", Order:=6)>  _
    Public Property ForeignLanguageText() As ForeignLanguageTextType()
        Get
            ' Returns Nothing, not an empty array, when the XML had no ForeignLanguageText.
            Return Me.foreignLanguageTextField
        End Get
        Set
            ' Stores whatever array is given. Nothing here checks for duplicates or how many
            ' entries are flagged as primary.
            Me.foreignLanguageTextField = value
            Me.RaisePropertyChanged("ForeignLanguageText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property InterpreterNeededIndicator() As Boolean
        Get
            ' Callers reading this should check InterpreterNeededIndicatorSpecified first, because
            ' False is also the value when the element was missing.
            Return Me.interpreterNeededIndicatorField
        End Get
        Set
            ' As with PartyDeathDate, this setter does not set the Specified flag, so a True value
            ' alone is never serialized.
            Me.interpreterNeededIndicatorField = value
            Me.RaisePropertyChanged("InterpreterNeededIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InterpreterNeededIndicatorSpecified() As Boolean
        Get
            ' The serializer sets this to True only when it finds an InterpreterNeededIndicator
            ' element while reading.
            Return Me.interpreterNeededIndicatorFieldSpecified
        End Get
        Set
            Me.interpreterNeededIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("InterpreterNeededIndicatorSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property CurrentEmployerIdentifier() As PartyDetailTypeCurrentEmployerIdentifier
        Get
            ' The employer is a key reference with text, not a nested party record.
            Return Me.currentEmployerIdentifierField
        End Get
        Set
            Me.currentEmployerIdentifierField = value
            Me.RaisePropertyChanged("CurrentEmployerIdentifier")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property CurrentSchoolIdentifier() As PartyDetailTypeCurrentSchoolIdentifier
        Get
            Return Me.currentSchoolIdentifierField
        End Get
        Set
            ' Assigning Nothing removes the CurrentSchoolIdentifier element from later output.
            Me.currentSchoolIdentifierField = value
            Me.RaisePropertyChanged("CurrentSchoolIdentifier")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class GroupType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nested GroupID element, written first because of Order:=0. Nothing omits it.
    ''' </summary>
    Private groupIDField As GroupIDType
    
    ''' <summary>
    ''' For XmlSerializer, Nothing omits the element, while an empty string writes an empty
    ''' GroupNameText element.
    ''' </summary>
    Private groupNameTextField As String
    
    ''' <summary>
    ''' Free text that is independent of the name. Nothing here limits its length or content.
    ''' </summary>
    Private groupCommentTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property GroupID() As GroupIDType
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
            ' Notifies subscribers that GroupID was replaced. Changes made inside the GroupIDType
            ' instance raise that instance's own event instead, not this one.
            Me.RaisePropertyChanged("GroupID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property GroupNameText() As String
        Get
            Return Me.groupNameTextField
        End Get
        Set
            Me.groupNameTextField = value
            ' The literal must match the property name exactly so that bindings keyed on
            ' "GroupNameText" refresh.
            Me.RaisePropertyChanged("GroupNameText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property GroupCommentText() As String
        Get
            Return Me.groupCommentTextField
        End Get
        Set
            Me.groupCommentTextField = value
            Me.RaisePropertyChanged("GroupCommentText")
        End Set
    End Property
    
    ''' <summary>
    ''' VB backs this event with a hidden field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that derived classes' setters can notify through it. Each setter passes its
    ''' property name as a literal, so renaming a property also means changing that string.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means a handler removed on another thread between
        ' the check and the call cannot leave a null invocation.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers, nothing runs, but the setter has already stored the new value.
        If (Not (propertyChanged) Is Nothing) Then
            ' Handlers run synchronously on the setter's thread. If a handler throws, the
            ' exception leaves the property setter after the field has already changed.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class GroupIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized as an ID element because the property is named ID. It is a string, so any text is
    ''' kept as given.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' IDTypeText and iDTypeCodeTextField are stored independently. Nothing here keeps them
    ''' consistent with each other.
    ''' </summary>
    Private iDTypeTextField As String
    
    Private iDTypeCodeTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            ' A new PropertyChangedEventArgs is created on every assignment, including assignments
            ' of an unchanged value.
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property IDTypeText() As String
        Get
            Return Me.iDTypeTextField
        End Get
        Set
            Me.iDTypeTextField = value
            Me.RaisePropertyChanged("IDTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property IDTypeCodeText() As String
        Get
            Return Me.iDTypeCodeTextField
        End Get
        Set
            Me.iDTypeCodeTextField = value
            Me.RaisePropertyChanged("IDTypeCodeText")
        End Set
    End Property
    
    ''' <summary>
    ''' Subscribers attached here hear only about changes to this GroupIDType, not to the GroupType
    ''' that holds it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Multicast handlers are called in the order they subscribed.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PartyDetailTypePersonBirthDate
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as an attribute on PersonBirthDate rather than as a child element, and only when
    ''' currentBirthdateFieldSpecified is True.
    ''' </summary>
    Private currentBirthdateField As Boolean
    
    ''' <summary>
    ''' Without this flag, a False currentBirthdate could not be told apart from an absent
    ''' attribute.
    ''' </summary>
    Private currentBirthdateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Becomes the text content of PersonBirthDate. It has no Specified flag, so an instance that
    ''' was never set still writes Date.MinValue's day, 0001-01-01.
    ''' </summary>
    Private valueField As Date
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentBirthdate() As Boolean
        Get
            Return Me.currentBirthdateField
        End Get
        Set
            Me.currentBirthdateField = value
            ' The property name is lower camel case, so the notification string is lower camel
            ' case too.
            Me.RaisePropertyChanged("currentBirthdate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property currentBirthdateSpecified() As Boolean
        Get
            Return Me.currentBirthdateFieldSpecified
        End Get
        Set
            ' Set to True by the serializer whenever a PersonBirthDate element carries the
            ' currentBirthdate attribute.
            Me.currentBirthdateFieldSpecified = value
            Me.RaisePropertyChanged("currentBirthdateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute(DataType:="date")>  _
    Public Property Value() As Date
        Get
            Return Me.valueField
        End Get
        Set
            ' Only the date part survives serialization, because XmlText uses DataType "date".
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PartyDetailTypePersonBirthLocation
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The single child of PersonBirthLocation. Since AnonymousType is True, this wrapper has no
    ''' named schema type of its own.
    ''' </summary>
    Private locationAddressField As LocationAddressType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property LocationAddress() As LocationAddressType
        Get
            Return Me.locationAddressField
        End Get
        Set
            ' Replacing the address notifies listeners on this wrapper, not on the PartyDetailType
            ' that holds it.
            Me.locationAddressField = value
            Me.RaisePropertyChanged("LocationAddress")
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class LocationAddressType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of the four location strings is optional. Nothing omits that element, and the four are
    ''' written in Order 0 to 3.
    ''' </summary>
    Private locationCityNameField As String
    
    Private locationStateNameField As String
    
    ''' <summary>
    ''' Kept apart from locationStateNameField. Setting one does not fill in or check the other.
    ''' </summary>
    Private locationStateCodeField As String
    
    ''' <summary>
    ''' Plain text only. No country code is paired with it in this class.
    ''' </summary>
    Private locationCountryNameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property LocationCityName() As String
        Get
            Return Me.locationCityNameField
        End Get
        Set
            Me.locationCityNameField = value
            Me.RaisePropertyChanged("LocationCityName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property LocationStateName() As String
        Get
            Return Me.locationStateNameField
        End Get
        Set
            Me.locationStateNameField = value
            Me.RaisePropertyChanged("LocationStateName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property LocationStateCode() As String
        Get
            Return Me.locationStateCodeField
        End Get
        Set
            Me.locationStateCodeField = value
            Me.RaisePropertyChanged("LocationStateCode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property LocationCountryName() As String
        Get
            Return Me.locationCountryNameField
        End Get
        Set
            ' Order:=3 makes LocationCountryName the last child element of a location address.
            Me.locationCountryNameField = value
            Me.RaisePropertyChanged("LocationCountryName")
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CountryTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as a code attribute on the element. Nothing omits the attribute, which leaves only
    ''' the text.
    ''' </summary>
    Private codeField As String
    
    ''' <summary>
    ''' The element's text content. Together with codeField it gives output such as
    ''' &lt;PersonCitizenshipText code="X"&gt;text&lt;/PersonCitizenshipText&gt;.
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
            ' The attribute and the text notify separately, so setting both raises two events.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class MaritalStatusCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same attribute-and-text layout as CountryTypeCodeTextType. The two classes do not share
    ''' code.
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
            ' Listeners that need both code and Value must handle two separate notifications.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class ForeignLanguageTextType
    Inherits LanguageTypeCodeTextType
    
    ''' <summary>
    ''' A third XML attribute added to the code attribute and text inherited from
    ''' LanguageTypeCodeTextType.
    ''' </summary>
    Private primaryLanguageIndicatorField As Boolean
    
    ''' <summary>
    ''' The serializer writes primaryLanguageIndicator only when this is True.
    ''' </summary>
    Private primaryLanguageIndicatorFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property primaryLanguageIndicator() As Boolean
        Get
            Return Me.primaryLanguageIndicatorField
        End Get
        Set
            Me.primaryLanguageIndicatorField = value
            ' Resolves to LanguageTypeCodeTextType's protected RaisePropertyChanged, so all
            ' subscribers to this instance hear about base and derived properties alike.
            Me.RaisePropertyChanged("primaryLanguageIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property primaryLanguageIndicatorSpecified() As Boolean
        Get
            Return Me.primaryLanguageIndicatorFieldSpecified
        End Get
        Set
            Me.primaryLanguageIndicatorFieldSpecified = value
            ' Setting only this flag to True writes primaryLanguageIndicator="false" unless the
            ' indicator was set as well.
            Me.RaisePropertyChanged("primaryLanguageIndicatorSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ForeignLanguageTextType))>  _
Partial Public Class LanguageTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Because of XmlInclude, a member typed as LanguageTypeCodeTextType can hold a
    ''' ForeignLanguageTextType, and the serializer marks that with xsi:type.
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
            ' The text is kept exactly as given. Nothing here checks it against codeField.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PartyDetailTypeCurrentEmployerIdentifier
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Typed as positiveInteger in the schema but held as a String, so this class does no numeric
    ''' conversion or range check.
    ''' </summary>
    Private partyKeyField As String
    
    ''' <summary>
    ''' The element's text content, kept alongside partyKey. Either may be Nothing on its own.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            Me.partyKeyField = value
            ' Changing the key does not clear or update Value. Callers keep the two in step
            ' themselves.
            Me.RaisePropertyChanged("partyKey")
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PartyDetailTypeCurrentSchoolIdentifier
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same key-and-text layout as PartyDetailTypeCurrentEmployerIdentifier, but a separate
    ''' anonymous class, so instances of one cannot be assigned to the other property.
    ''' </summary>
    Private partyKeyField As String
    
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            Me.partyKeyField = value
            ' Like the employer key, any string is accepted here, including non-numeric text.
            Me.RaisePropertyChanged("partyKey")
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(VictimType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ParentGuardianCustodianType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseRespondentType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(WarrantSubjectType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyDetailType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseDefendantType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BondSubjectType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyToTheActionType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CasePetitionerPlaintiffType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChildNonDelinquentType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChildDelinquentType))>  _
Partial Public Class PartyNameAddressPhoneEmailType
    Inherits PartyBaseType
    
    ''' <summary>
    ''' Repeated PartyAddress elements come first among this class's own members, after whatever
    ''' PartyBaseType writes.
    ''' </summary>
    Private partyAddressField() As PartyAddressType
    
    ''' <summary>
    ''' Repeated PartyTelephoneNumber elements with no wrapper. Nothing and an empty array both
    ''' write none.
    ''' </summary>
    Private partyTelephoneNumberField() As TelephoneNumberType
    
    ''' <summary>
    ''' Mapped to the schema type anyURI but stored as a plain String, so this class does not check
    ''' its format.
    ''' </summary>
    Private partyEmailField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PartyAddress", Order:=0)>  _
    Public Property PartyAddress() As PartyAddressType()
        Get
            Return Me.partyAddressField
        End Get
        Set
            Me.partyAddressField = value
            ' PartyDetailType inherits this setter, so its listeners also receive "PartyAddress"
            ' notifications.
            Me.RaisePropertyChanged("PartyAddress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PartyTelephoneNumber", Order:=1)>  _
    Public Property PartyTelephoneNumber() As TelephoneNumberType()
        Get
            Return Me.partyTelephoneNumberField
        End Get
        Set
            Me.partyTelephoneNumberField = value
            ' Only replacing the whole array raises this. Editing a TelephoneNumberType inside it
            ' does not.
            Me.RaisePropertyChanged("PartyTelephoneNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI", Order:=2)>  _
    Public Property PartyEmail() As String
        Get
            Return Me.partyEmailField
        End Get
        Set
            ' Nothing omits the PartyEmail element, while an empty string writes an empty one.
            Me.partyEmailField = value
            Me.RaisePropertyChanged("PartyEmail")
        End Set
    End Property
End Class
