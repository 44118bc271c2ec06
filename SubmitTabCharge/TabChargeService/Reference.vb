' Defines the classes that XmlSerializer maps to and from XML for a defendant record. Each class
' is placed in the same schema namespace through its XmlType attribute. DefendantType is the root
' of this group: it holds a party key, a primary name, alternate names, contact data, birth dates
' and several coded text values, and its elements are written in the order given by each Order
' argument. A name is either a business-name string or a PersonNameType, and the Item choice
' member decides which one is used. Every setter stores the value and then raises PropertyChanged
' with the property's own name, so bound views are refreshed after the field already holds the new
' value.
Namespace TabChargeService
    
    ''' <summary>
    ''' Maps to an element whose code sits in an attribute and whose readable text is the element
    ''' content. For example, code "DR" with Value "Doctor" is written as an element carrying
    ''' code="DR" with the text Doctor inside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
    Public Class PrefixNameTypeCodeTextType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Set only through the code property. The serializer also sets it through that property
        ''' when reading, so deserializing raises PropertyChanged as well.
        ''' </summary>
        Private codeField As String
        
        Private valueField As String
        
        ''' <summary>
        ''' XmlAttribute makes this an attribute of the enclosing element rather than a child
        ''' element. A Nothing value leaves the attribute out of the output.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlText places this string directly inside the element as its content. A class may carry
        ''' only one such member, which is why the code goes into an attribute.
        ''' </summary>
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
        
        ''' <summary>
        ''' Raised on every set, even when the new value equals the old one, because none of the
        ''' setters compares values before calling this. The argument must match the property name
        ''' exactly, or bound listeners will not refresh that property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden delegate field that VB creates for the event.
            ' Copying it to a local means a handler removed on another thread between the null
            ' check and the call cannot cause a null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the parts of a person's name as ordered child elements: prefix, given, middle,
    ''' surname, suffix and full name. It is one of the two forms that PartyNameBaseType.Item can
    ''' hold.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
    Public Class PersonNameType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private personPrefixNameField As PrefixNameTypeCodeTextType
        
        Private personGivenNameField As String
        
        Private personMiddleNameField As String
        
        Private personSurNameField As String
        
        Private personSuffixNameField As SuffixNameTypeCodeTextType
        
        Private personFullNameField As String
        
        ''' <summary>
        ''' With IsNullable true, a Nothing prefix is still written as an empty element marked
        ''' xsi:nil="true" instead of being left out. On read, a nil element sets the property back
        ''' to Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property PersonPrefixName() As PrefixNameTypeCodeTextType
            Get
                Return Me.personPrefixNameField
            End Get
            Set
                Me.personPrefixNameField = value
                Me.RaisePropertyChanged("PersonPrefixName")
            End Set
        End Property
        
        ''' <summary>
        ''' Once any element member has an Order, XmlSerializer requires every element member of the
        ''' class to have one. A new element must therefore get the next number, or serializer
        ''' construction fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property PersonGivenName() As String
            Get
                Return Me.personGivenNameField
            End Get
            Set
                Me.personGivenNameField = value
                Me.RaisePropertyChanged("PersonGivenName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property PersonMiddleName() As String
            Get
                Return Me.personMiddleNameField
            End Get
            Set
                Me.personMiddleNameField = value
                Me.RaisePropertyChanged("PersonMiddleName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property PersonSurName() As String
            Get
                Return Me.personSurNameField
            End Get
            Set
                Me.personSurNameField = value
                Me.RaisePropertyChanged("PersonSurName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property PersonSuffixName() As SuffixNameTypeCodeTextType
            Get
                Return Me.personSuffixNameField
            End Get
            Set
                Me.personSuffixNameField = value
                Me.RaisePropertyChanged("PersonSuffixName")
            End Set
        End Property
        
        ''' <summary>
        ''' No code ties this value to the separate name parts. Changing PersonGivenName or
        ''' PersonSurName leaves it as it was, so callers must keep it consistent themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property PersonFullName() As String
            Get
                Return Me.personFullNameField
            End Get
            Set
                Me.personFullNameField = value
                Me.RaisePropertyChanged("PersonFullName")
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
    
    ''' <summary>
    ''' XmlInclude lets the serializer accept a PartyNameType wherever this base type is declared,
    ''' such as DefendantType.PartyName. That instance is then written with an xsi:type attribute
    ''' that names the derived type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyNameType))>  _
    Public Class PartyNameBaseType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Typed as Object because it holds either a String or a PersonNameType. The element name
        ''' used for it depends on which of the two it holds at runtime.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' A choice between two elements, decided by the runtime type of Item. A String is written
        ''' as BusinessName and a PersonNameType as PersonName; on read, the element name decides
        ''' which type is created. Any other type fails during serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BusinessName", GetType(String), Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("PersonName", GetType(PersonNameType), Order:=0)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
                Me.RaisePropertyChanged("Item")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that the derived name classes can raise the event from their own setters
        ''' without declaring a second PropertyChanged event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds two attributes to the base name choice: whether this is the party's current name, and a
    ''' free-text name type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
    Public Class PartyNameType
        Inherits PartyNameBaseType
        
        Private currentNameIndicatorField As Boolean
        
        Private nameTypeTextField As String
        
        ''' <summary>
        ''' A Boolean has no Specified companion here, so this attribute is always written. An
        ''' untouched instance emits currentNameIndicator="false" rather than leaving it out.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property currentNameIndicator() As Boolean
            Get
                Return Me.currentNameIndicatorField
            End Get
            Set
                Me.currentNameIndicatorField = value
                Me.RaisePropertyChanged("currentNameIndicator")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when not Nothing. When it is absent on read, the property stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property nameTypeText() As String
            Get
                Return Me.nameTypeTextField
            End Get
            Set
                Me.nameTypeTextField = value
                Me.RaisePropertyChanged("nameTypeText")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a single ID string as a child element, so the key is written as a nested ID element
    ''' rather than as bare text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
    Public Class IntegrationIDType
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Aggregates everything about one defendant. Its single-valued members can be Nothing, and
    ''' those not marked nullable are then simply left out. Array members are written as repeated
    ''' elements without a wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
    Public Class DefendantType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private partyKeyField As IntegrationIDType
        
        ''' <summary>
        ''' Declared as the base type, so it can hold a plain PartyNameBaseType or a PartyNameType.
        ''' The XmlInclude on the base class is what lets the derived form serialize here.
        ''' </summary>
        Private partyNameField As PartyNameBaseType
        
        Private partyAlternateNameField() As DefendantTypePartyAlternateName
        
        Private partyAddressField As PartyAddressBaseType
        
        Private partyTelephoneNumberField() As TelephoneNumberBaseType
        
        Private partyEmailField As String
        
        ''' <summary>
        ''' An array because the element may repeat, so one defendant can carry several recorded
        ''' birth dates.
        ''' </summary>
        Private personBirthDateField() As Date
        
        Private personCitizenshipTextField As CountryTypeCodeTextType
        
        Private maritalStatusTextField As MaritalStatusCodeTextType
        
        Private foreignLanguageTextField() As ForeignLanguageTextType
        
        ''' <summary>
        ''' Paired with the Specified field below, which alone decides whether the indicator element
        ''' appears in the XML.
        ''' </summary>
        Private interpreterNeededIndicatorField As Boolean
        
        Private interpreterNeededIndicatorFieldSpecified As Boolean
        
        Private personAssignedIDDetailsField As DefendantTypePersonAssignedIDDetails
        
        Private personPhysicalDetailsField As DefendantTypePersonPhysicalDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PartyKey() As IntegrationIDType
            Get
                Return Me.partyKeyField
            End Get
            Set
                Me.partyKeyField = value
                Me.RaisePropertyChanged("PartyKey")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property PartyName() As PartyNameBaseType
            Get
                Return Me.partyNameField
            End Get
            Set
                Me.partyNameField = value
                Me.RaisePropertyChanged("PartyName")
            End Set
        End Property
        
        ''' <summary>
        ''' Naming the element on an array property makes each entry a sibling PartyAlternateName
        ''' element. For example, two entries give two such elements in a row, and a Nothing array
        ''' gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PartyAlternateName", Order:=2)>  _
        Public Property PartyAlternateName() As DefendantTypePartyAlternateName()
            Get
                Return Me.partyAlternateNameField
            End Get
            Set
                Me.partyAlternateNameField = value
                Me.RaisePropertyChanged("PartyAlternateName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property PartyAddress() As PartyAddressBaseType
            Get
                Return Me.partyAddressField
            End Get
            Set
                Me.partyAddressField = value
                Me.RaisePropertyChanged("PartyAddress")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("PartyTelephoneNumber", Order:=4)>  _
        Public Property PartyTelephoneNumber() As TelephoneNumberBaseType()
            Get
                Return Me.partyTelephoneNumberField
            End Get
            Set
                Me.partyTelephoneNumberField = value
                Me.RaisePropertyChanged("PartyTelephoneNumber")
            End Set
        End Property
        
        ''' <summary>
        ''' The anyURI data type writes the string as it stands, and XmlSerializer does not check it
        ''' against an email address format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI", Order:=5)>  _
        Public Property PartyEmail() As String
            Get
                Return Me.partyEmailField
            End Get
            Set
                Me.partyEmailField = value
                Me.RaisePropertyChanged("PartyEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' The date data type writes only the calendar date, in yyyy-MM-dd form, so any time of day
        ''' held in the Date values is dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PersonBirthDate", DataType:="date", Order:=6)>  _
        Public Property PersonBirthDate() As Date()
            Get
                Return Me.personBirthDateField
            End Get
            Set
                Me.personBirthDateField = value
                Me.RaisePropertyChanged("PersonBirthDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property PersonCitizenshipText() As CountryTypeCodeTextType
            Get
                Return Me.personCitizenshipTextField
            End Get
            Set
                Me.personCitizenshipTextField = value
                Me.RaisePropertyChanged("PersonCitizenshipText")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        ''' Because IsNullable is true, a Nothing entry inside the array is written as its own nil
        ''' element. Position is kept: an array of three with the middle entry Nothing yields three
        ''' elements, the second marked xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ForeignLanguageText", IsNullable:=true, Order:=9)>  _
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
        ''' Written only when InterpreterNeededIndicatorSpecified is True. Setting this property
        ''' alone does not set that flag, so a value of True with the flag False produces no element
        ''' at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property InterpreterNeededIndicator() As Boolean
            Get
                Return Me.interpreterNeededIndicatorField
            End Get
            Set
                Me.interpreterNeededIndicatorField = value
                Me.RaisePropertyChanged("InterpreterNeededIndicator")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer pairs it with
        ''' InterpreterNeededIndicator by the Specified suffix, checks it before writing that
        ''' element, and sets it to True when the element is read.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property PersonAssignedIDDetails() As DefendantTypePersonAssignedIDDetails
            Get
                Return Me.personAssignedIDDetailsField
            End Get
            Set
                Me.personAssignedIDDetailsField = value
                Me.RaisePropertyChanged("PersonAssignedIDDetails")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property PersonPhysicalDetails() As DefendantTypePersonPhysicalDetails
            Get
                Return Me.personPhysicalDetailsField
            End Get
            Set
                Me.personPhysicalDetailsField = value
                Me.RaisePropertyChanged("PersonPhysicalDetails")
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
    
    ''' <summary>
    ''' AnonymousType means this class maps to the type declared inline within the
    ''' PartyAlternateName element, not to a named global schema type. It inherits the BusinessName
    ''' or PersonName choice from PartyNameBaseType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
    Public Class DefendantTypePartyAlternateName
        Inherits PartyNameBaseType
        
        Private nameTypeTextField As String
        
        ''' <summary>
        ''' Separate from PartyNameType.nameTypeText, since both classes derive directly from the
        ''' base and each declares its own field. Setting one never changes the other.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property nameTypeText() As String
            Get
                Return Me.nameTypeTextField
            End Get
            Set
                Me.nameTypeTextField = value
                Me.RaisePropertyChanged("nameTypeText")
            End Set
        End Property
    End Class
End Namespace
