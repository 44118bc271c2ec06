' Party records exchanged as XML are modelled here as plain property classes that
' System.Xml.Serialization's XmlSerializer reads and writes, with PartyBaseType at the root and
' subclasses adding role-specific elements. The XmlInclude list on PartyBaseType tells the
' serializer which listed types may appear where PartyBaseType is declared, so such an instance is
' written with an xsi:type naming its class and read back as that class. Order values fix the
' element sequence within each class, and the serializer writes inherited elements before a
' subclass's own, so each class numbers its elements from 0. Every setter stores its field first
' and then raises PropertyChanged with the property's name, so listeners always read the new
' value.
Option Strict On
Option Explicit On



'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyToTheActionType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyDetailType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyNameAddressPhoneEmailType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(VictimType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ParentGuardianCustodianType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseRespondentType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CasePetitionerPlaintiffType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(WarrantSubjectType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseDefendantType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChildNonDelinquentType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChildDelinquentType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BondSubjectType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(WitnessType))>  _
Public Class PartyBaseType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' When this is Nothing or empty, no PartyName elements are written; on reading, each PartyName
    ''' element becomes one array entry in document order.
    ''' </summary>
    Private partyNameField() As PartyNameType
    
    Private partyCaseAssociationTextField As ExtendedPartyConnectionTypeCodeTextType
    
    ''' <summary>
    ''' Held as text although the schema type is positiveInteger; the string is passed through as
    ''' is, so "7" is written as partyKey="7", and nothing here checks that the text is a positive
    ''' number.
    ''' </summary>
    Private partyKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PartyName", Order:=0)>  _
    Public Property PartyName() As PartyNameType()
        Get
            Return Me.partyNameField
        End Get
        Set
            ' The field is assigned before the event fires, so a handler that reads PartyName
            ' already sees the new array; the event fires on every assignment, even when the same
            ' value is set again.
            Me.partyNameField = value
            Me.RaisePropertyChanged("PartyName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PartyCaseAssociationText() As ExtendedPartyConnectionTypeCodeTextType
        Get
            Return Me.partyCaseAssociationTextField
        End Get
        Set
            Me.partyCaseAssociationTextField = value
            Me.RaisePropertyChanged("PartyCaseAssociationText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            Me.partyKeyField = value
            Me.RaisePropertyChanged("partyKey")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that derived classes can raise the event from their own setters; the name
    ''' passed must match the property name exactly for listeners that filter by name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the hidden delegate field Visual Basic creates for the
        ' PropertyChanged event; copying it to a local means a handler removed on another thread
        ' between the check and the call cannot turn the call into a null invocation.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing, and the setter just returns after storing
        ' the value.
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
Public Class ExtendedPartyConnectionTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' code maps to an XML attribute and Value to the element's text, so code="A" with Value
    ''' "Plaintiff" serializes as a single element carrying attribute code="A" and text Plaintiff.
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
    
    ''' <summary>
    ''' This class derives straight from Object, so it carries its own copy of the event and the
    ''' raiser pattern used in PartyBaseType.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
Public Class WitnessType
    Inherits PartyBaseType
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CasePetitionerPlaintiffType
    Inherits PartyNameAddressPhoneEmailType
    
    ''' <summary>
    ''' Written as a RepresentedBy element after all inherited elements; when it is Nothing, the
    ''' element is omitted.
    ''' </summary>
    Private representedByField As RepresentedByType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property RepresentedBy() As RepresentedByType
        Get
            Return Me.representedByField
        End Get
        Set
            Me.representedByField = value
            Me.RaisePropertyChanged("RepresentedBy")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseRespondentType
    Inherits PartyNameAddressPhoneEmailType
    
    ''' <summary>
    ''' Same shape as CasePetitionerPlaintiffType.RepresentedBy; the two classes differ only in
    ''' their XML type name, which lets the serializer tell them apart when an instance is written
    ''' or read through a base-typed member.
    ''' </summary>
    Private representedByField As RepresentedByType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property RepresentedBy() As RepresentedByType
        Get
            Return Me.representedByField
        End Get
        Set
            Me.representedByField = value
            Me.RaisePropertyChanged("RepresentedBy")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ParentGuardianCustodianType
    Inherits PartyNameAddressPhoneEmailType
    
    ''' <summary>
    ''' Arrays in this class follow one rule: Nothing or zero length writes no elements, and n
    ''' repeated elements read back as an n-entry array.
    ''' </summary>
    Private groupField() As GroupType
    
    Private childReferenceField() As ParentGuardianCustodianTypeChildReference
    
    Private representedByField As RepresentedByType
    
    ''' <summary>
    ''' DataType "date" makes the serializer write only the calendar date, in yyyy-MM-dd form,
    ''' dropping any time part; being an array, several PersonBirthDate elements may appear.
    ''' </summary>
    Private personBirthDateField() As Date
    
    Private personSexTextField As GenderTypeCodeTextType
    
    Private foreignLanguageTextField() As ForeignLanguageTextType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Group", Order:=0)>  _
    Public Property Group() As GroupType()
        Get
            Return Me.groupField
        End Get
        Set
            Me.groupField = value
            Me.RaisePropertyChanged("Group")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ChildReference", Order:=1)>  _
    Public Property ChildReference() As ParentGuardianCustodianTypeChildReference()
        Get
            Return Me.childReferenceField
        End Get
        Set
            ' Replacing the array raises the event, but changing an entry inside the existing
            ' array does not, because no setter runs.
            Me.childReferenceField = value
            Me.RaisePropertyChanged("ChildReference")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property RepresentedBy() As RepresentedByType
        Get
            Return Me.representedByField
        End Get
        Set
            Me.representedByField = value
            Me.RaisePropertyChanged("RepresentedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonBirthDate", DataType:="date", Order:=3)>  _
    Public Property PersonBirthDate() As Date()
        Get
            Return Me.personBirthDateField
        End Get
        Set
            Me.personBirthDateField = value
            Me.RaisePropertyChanged("PersonBirthDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property PersonSexText() As GenderTypeCodeTextType
        Get
            Return Me.personSexTextField
        End Get
        Set
            Me.personSexTextField = value
            Me.RaisePropertyChanged("PersonSexText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ForeignLanguageText", Order:=5)>  _
    Public Property ForeignLanguageText() As ForeignLanguageTextType()
        Get
            Return Me.foreignLanguageTextField
        End Get
        Set
            Me.foreignLanguageTextField = value
            Me.RaisePropertyChanged("ForeignLanguageText")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ParentGuardianCustodianTypeChildReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AnonymousType:=True gives this class no named schema type of its own, so it exists only as
    ''' the ChildReference element inside ParentGuardianCustodianType; the key is kept as text in
    ''' the same positiveInteger form as PartyBaseType.partyKey.
    ''' </summary>
    Private partyKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            Me.partyKeyField = value
            Me.RaisePropertyChanged("partyKey")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied to a local before the check, so the invoked handler list is the
        ' one that was tested.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
