
''' <summary>
''' Plain data classes that XmlSerializer maps to and from elements in the CourtXML/3 namespace:
''' telephone numbers, attorney references with bar numbers, detailed party records, and the groups
''' a party belongs to. Each property setter stores the value in its private backing field and then
''' raises PropertyChanged with the property's own name, so bound views refresh whether the change
''' comes from code or from deserialization. The classes nest: RepresentedByTypeAttorneyReference
''' holds an AttorneyBarNumberType, and PartyDetailType holds GroupType entries, each carrying a
''' GroupIDType. Optional value-typed members are paired with XmlIgnore'd Specified flags that
''' decide whether they appear in the XML at all, and Order values fix the sequence of child
''' elements. XmlInclude attributes let a property typed as a base class hold one of the listed
''' subclasses, which the serializer marks with xsi:type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TelephoneNumberType))>  _
Public Class TelephoneNumberBaseType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The digit parts are held as String even where the schema type is an integer, so leading
    ''' zeros stay as entered in this object and long digit runs cannot overflow a numeric field.
    ''' </summary>
    Private telephoneInternationDirectDialIDField As String
    
    Private telephoneCountryCodeIDField As String
    
    Private telephoneAreaCodeIDField As String
    
    Private telephoneExchangeIDField As String
    
    Private telephoneSubscriberIDField As String
    
    Private telephoneSuffixIDField As String
    
    Private telephoneNumberUsageTextField As String
    
    ''' <summary>
    ''' Order numbers 0 through 5 give the element sequence within this type. XmlSerializer requires
    ''' an Order on every element member once any member has one, so a new element added here needs
    ''' the next number, 6.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger", Order:=0)>  _
    Public Property TelephoneInternationDirectDialID() As String
        Get
            Return Me.telephoneInternationDirectDialIDField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads the
            ' property back already sees the new value. No equality check is made, so assigning
            ' the same value again still raises the event.
            Me.telephoneInternationDirectDialIDField = value
            Me.RaisePropertyChanged("TelephoneInternationDirectDialID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger", Order:=1)>  _
    Public Property TelephoneCountryCodeID() As String
        Get
            Return Me.telephoneCountryCodeIDField
        End Get
        Set
            Me.telephoneCountryCodeIDField = value
            Me.RaisePropertyChanged("TelephoneCountryCodeID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger", Order:=2)>  _
    Public Property TelephoneAreaCodeID() As String
        Get
            Return Me.telephoneAreaCodeIDField
        End Get
        Set
            Me.telephoneAreaCodeIDField = value
            Me.RaisePropertyChanged("TelephoneAreaCodeID")
        End Set
    End Property
    
    ''' <summary>
    ''' Exchange and subscriber are separate elements at positions 3 and 4, so both follow the area
    ''' code when written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger", Order:=3)>  _
    Public Property TelephoneExchangeID() As String
        Get
            Return Me.telephoneExchangeIDField
        End Get
        Set
            Me.telephoneExchangeIDField = value
            Me.RaisePropertyChanged("TelephoneExchangeID")
        End Set
    End Property
    
    ''' <summary>
    ''' nonNegativeInteger admits zero in the schema, unlike the positiveInteger parts above; the
    ''' property itself accepts any string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger", Order:=4)>  _
    Public Property TelephoneSubscriberID() As String
        Get
            Return Me.telephoneSubscriberIDField
        End Get
        Set
            Me.telephoneSubscriberIDField = value
            Me.RaisePropertyChanged("TelephoneSubscriberID")
        End Set
    End Property
    
    ''' <summary>
    ''' No DataType is given, so the suffix is an ordinary xs:string element rather than a
    ''' digits-only one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property TelephoneSuffixID() As String
        Get
            Return Me.telephoneSuffixIDField
        End Get
        Set
            Me.telephoneSuffixIDField = value
            Me.RaisePropertyChanged("TelephoneSuffixID")
        End Set
    End Property
    
    ''' <summary>
    ''' This is serialized as an XML attribute on the telephone element rather than as a child
    ''' element. It therefore needs no Order and is outside the element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property telephoneNumberUsageText() As String
        Get
            Return Me.telephoneNumberUsageTextField
        End Get
        Set
            Me.telephoneNumberUsageTextField = value
            Me.RaisePropertyChanged("telephoneNumberUsageText")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers are optional. VB's RaiseEvent does nothing when no handler is attached, so the
    ''' setters also work on objects that nobody observes, including those the serializer builds.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is Protected so derived classes, such as those named in XmlInclude, can raise
    ''' notifications for their own properties through this same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps a single bar-number string in its own type, so the number is written as a child ID element
''' inside AttorneyBarNumber rather than as bare text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AttorneyBarNumberType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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

''' <summary>
''' AnonymousType means the schema defines this type inline inside its parent element rather than as
''' a named global type. Only the bar number is a child element; every other member travels as an
''' attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class RepresentedByTypeAttorneyReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attorneyBarNumberField As AttorneyBarNumberType
    
    ''' <summary>
    ''' This is a String under a positiveInteger schema type. When it is left as Nothing, the
    ''' serializer writes no partyKey attribute.
    ''' </summary>
    Private partyKeyField As String
    
    ''' <summary>
    ''' Each Boolean indicator below has a companion Specified field. A Boolean cannot be Nothing,
    ''' so without the flag the serializer could not tell an absent attribute from False.
    ''' </summary>
    Private leadAttorneyIndicatorField As Boolean
    
    Private leadAttorneyIndicatorFieldSpecified As Boolean
    
    Private publicDefenderIndicatorField As Boolean
    
    Private publicDefenderIndicatorFieldSpecified As Boolean
    
    Private courtAppointedIndicatorField As Boolean
    
    Private courtAppointedIndicatorFieldSpecified As Boolean
    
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
    
    ''' <summary>
    ''' This attribute is written only when leadAttorneyIndicatorSpecified is True. Setting it to
    ''' True while the flag stays False writes nothing. Reading XML that contains the attribute sets
    ''' both the value and the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property leadAttorneyIndicator() As Boolean
        Get
            Return Me.leadAttorneyIndicatorField
        End Get
        Set
            Me.leadAttorneyIndicatorField = value
            Me.RaisePropertyChanged("leadAttorneyIndicator")
        End Set
    End Property
    
    ''' <summary>
    ''' The Specified suffix lets XmlSerializer bind this flag to leadAttorneyIndicator by naming
    ''' convention. XmlIgnore stops the flag from becoming an attribute itself.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property leadAttorneyIndicatorSpecified() As Boolean
        Get
            Return Me.leadAttorneyIndicatorFieldSpecified
        End Get
        Set
            Me.leadAttorneyIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("leadAttorneyIndicatorSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' This uses the same pairing with publicDefenderIndicatorSpecified, so code building outgoing
    ''' XML must set both the value and the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property publicDefenderIndicator() As Boolean
        Get
            Return Me.publicDefenderIndicatorField
        End Get
        Set
            Me.publicDefenderIndicatorField = value
            Me.RaisePropertyChanged("publicDefenderIndicator")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property publicDefenderIndicatorSpecified() As Boolean
        Get
            Return Me.publicDefenderIndicatorFieldSpecified
        End Get
        Set
            Me.publicDefenderIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("publicDefenderIndicatorSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' This uses the same pairing with courtAppointedIndicatorSpecified; a False value is written
    ''' only if the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property courtAppointedIndicator() As Boolean
        Get
            Return Me.courtAppointedIndicatorField
        End Get
        Set
            Me.courtAppointedIndicatorField = value
            Me.RaisePropertyChanged("courtAppointedIndicator")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property courtAppointedIndicatorSpecified() As Boolean
        Get
            Return Me.courtAppointedIndicatorFieldSpecified
        End Get
        Set
            Me.courtAppointedIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("courtAppointedIndicatorSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Each Object-derived class here declares its own event and helper. PartyDetailType is the
    ''' exception and relies on what it inherits.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Extends PartyNameAddressPhoneEmailType, so the serializer writes the base type's elements before
''' the ones declared here. No event is declared in this class; the setters call the
''' RaisePropertyChanged inherited from the base class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChildDelinquentType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BondSubjectType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChildNonDelinquentType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(WarrantSubjectType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseDefendantType))>  _
Public Class PartyDetailType
    Inherits PartyNameAddressPhoneEmailType
    
    ''' <summary>
    ''' The array fields stay Nothing until assigned. A Nothing or empty array produces no Group
    ''' elements. On reading, the serializer builds the array from however many repeated elements it
    ''' finds.
    ''' </summary>
    Private groupField() As GroupType
    
    Private personBirthDateField() As PartyDetailTypePersonBirthDate
    
    Private personBirthLocationField As PartyDetailTypePersonBirthLocation
    
    Private partyDeathDateField As Date
    
    Private partyDeathDateFieldSpecified As Boolean
    
    Private personCitizenshipTextField As CountryTypeCodeTextType
    
    Private maritalStatusTextField As MaritalStatusCodeTextType
    
    Private foreignLanguageTextField() As ForeignLanguageTextType
    
    Private interpreterNeededIndicatorField As Boolean
    
    Private interpreterNeededIndicatorFieldSpecified As Boolean
    
    Private currentEmployerIdentifierField As PartyDetailTypeCurrentEmployerIdentifier
    
    Private currentSchoolIdentifierField As PartyDetailTypeCurrentSchoolIdentifier
    
    ''' <summary>
    ''' Naming the element Group on an array property writes one Group element per entry directly
    ''' under the party, with no wrapping collection element.
    ''' </summary>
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
    
    ''' <summary>
    ''' Several birth dates are allowed, each written as its own PersonBirthDate element in array
    ''' order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PersonBirthDate", Order:=1)>  _
    Public Property PersonBirthDate() As PartyDetailTypePersonBirthDate()
        Get
            Return Me.personBirthDateField
        End Get
        Set
            Me.personBirthDateField = value
            Me.RaisePropertyChanged("PersonBirthDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property PersonBirthLocation() As PartyDetailTypePersonBirthLocation
        Get
            Return Me.personBirthLocationField
        End Get
        Set
            Me.personBirthLocationField = value
            Me.RaisePropertyChanged("PersonBirthLocation")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date makes the serializer write only the calendar date, so any time-of-day part of
    ''' the assigned Date is lost on a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=3)>  _
    Public Property PartyDeathDate() As Date
        Get
            Return Me.partyDeathDateField
        End Get
        Set
            Me.partyDeathDateField = value
            Me.RaisePropertyChanged("PartyDeathDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Set this to True together with PartyDeathDate, or the date is omitted. If the flag is True
    ''' but the date was never assigned, the default Date value is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PartyDeathDateSpecified() As Boolean
        Get
            Return Me.partyDeathDateFieldSpecified
        End Get
        Set
            Me.partyDeathDateFieldSpecified = value
            Me.RaisePropertyChanged("PartyDeathDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property PersonCitizenshipText() As CountryTypeCodeTextType
        Get
            Return Me.personCitizenshipTextField
        End Get
        Set
            Me.personCitizenshipTextField = value
            Me.RaisePropertyChanged("PersonCitizenshipText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property MaritalStatusText() As MaritalStatusCodeTextType
        Get
            Return Me.maritalStatusTextField
        End Get
        Set
            Me.maritalStatusTextField = value
            Me.RaisePropertyChanged("MaritalStatusText")
        End Set
    End Property
    
    ''' <summary>
    ''' Like Group, this array becomes repeated ForeignLanguageText elements at position 6, after
    ''' citizenship and marital status.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ForeignLanguageText", Order:=6)>  _
    Public Property ForeignLanguageText() As ForeignLanguageTextType()
        Get
            Return Me.foreignLanguageTextField
        End Get
        Set
            Me.foreignLanguageTextField = value
            Me.RaisePropertyChanged("ForeignLanguageText")
        End Set
    End Property
    
    ''' <summary>
    ''' This is written as an element at position 7 rather than as an attribute.
    ''' InterpreterNeededIndicatorSpecified controls whether it appears, the same way the attorney
    ''' indicators are handled.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property InterpreterNeededIndicator() As Boolean
        Get
            Return Me.interpreterNeededIndicatorField
        End Get
        Set
            Me.interpreterNeededIndicatorField = value
            Me.RaisePropertyChanged("InterpreterNeededIndicator")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InterpreterNeededIndicatorSpecified() As Boolean
        Get
            Return Me.interpreterNeededIndicatorFieldSpecified
        End Get
        Set
            Me.interpreterNeededIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("InterpreterNeededIndicatorSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Orders 8 and 9 put the employer identifier, then the school identifier, last in this type's
    ''' element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property CurrentEmployerIdentifier() As PartyDetailTypeCurrentEmployerIdentifier
        Get
            Return Me.currentEmployerIdentifierField
        End Get
        Set
            Me.currentEmployerIdentifierField = value
            Me.RaisePropertyChanged("CurrentEmployerIdentifier")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property CurrentSchoolIdentifier() As PartyDetailTypeCurrentSchoolIdentifier
        Get
            Return Me.currentSchoolIdentifierField
        End Get
        Set
            Me.currentSchoolIdentifierField = value
            Me.RaisePropertyChanged("CurrentSchoolIdentifier")
        End Set
    End Property
End Class

''' <summary>
''' One group-membership entry. It holds an identifier object followed by name and comment text,
''' written as elements in Order 0, 1, 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class GroupType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The identifier is a separate GroupIDType, so its ID, IDTypeText and IDTypeCodeText are
    ''' nested inside one GroupID element.
    ''' </summary>
    Private groupIDField As GroupIDType
    
    Private groupNameTextField As String
    
    Private groupCommentTextField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property GroupID() As GroupIDType
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
            Me.RaisePropertyChanged("GroupID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property GroupNameText() As String
        Get
            Return Me.groupNameTextField
        End Get
        Set
            Me.groupNameTextField = value
            Me.RaisePropertyChanged("GroupNameText")
        End Set
    End Property
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Three string child elements, ID, IDTypeText and IDTypeCodeText, written in that order. Any of
''' them left as Nothing is omitted from the output.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class GroupIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private idField As String
    
    Private iDTypeTextField As String
    
    Private iDTypeCodeTextField As String
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Uses the same notification pattern as the other classes. The event args carry only the
    ''' property name, so handlers must read the new value back from the sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
