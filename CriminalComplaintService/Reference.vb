' Plain data classes that XmlSerializer maps to and from elements of one shared XML namespace,
' describing a criminal complaint defendant with names, addresses, identifiers and personal
' details. Every value lives in a private backing field, and each property setter first stores the
' new value and then calls RaisePropertyChanged, which fires PropertyChanged with the property's
' name. The event fires on every assignment, even when the value is unchanged. The Order values on
' XmlElement attributes fix the sequence of child elements, XmlAttribute properties become
' attributes, and the Object-typed Item properties pick their element name from the runtime type
' of the stored object. Base types carry XmlInclude so that derived instances held in base-typed
' properties round-trip through an xsi:type attribute.
Option Strict On
Option Explicit On

Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class AddressUSNonStandardType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A free-form US address with three lines, city, state and ZIP code, all kept as unvalidated
    ''' strings. The Order values 0 to 5 make XmlSerializer write and expect the elements in that
    ''' sequence. A reader given the elements in any other order may skip the out-of-place ones. A
    ''' property left Nothing produces no element, because none of these strings is marked
    ''' IsNullable.
    ''' </summary>
    Private addressLine1Field As String
    
    Private addressLine2Field As String
    
    Private addressLine3Field As String
    
    Private addressCityField As String
    
    Private addressStateField As String
    
    Private addressZipCodeField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property AddressLine1() As String
        Get
            Return Me.addressLine1Field
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads
            ' AddressLine1 back sees the new value rather than the old one.
            Me.addressLine1Field = value
            ' The property name is passed as a literal string, so renaming the property without
            ' changing this text leaves bound listeners refreshing the wrong name.
            Me.RaisePropertyChanged("AddressLine1")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property AddressLine2() As String
        Get
            Return Me.addressLine2Field
        End Get
        Set
            Me.addressLine2Field = value
            Me.RaisePropertyChanged("AddressLine2")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property AddressLine3() As String
        Get
            Return Me.addressLine3Field
        End Get
        Set
            Me.addressLine3Field = value
            Me.RaisePropertyChanged("AddressLine3")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property AddressCity() As String
        Get
            Return Me.addressCityField
        End Get
        Set
            Me.addressCityField = value
            Me.RaisePropertyChanged("AddressCity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property AddressState() As String
        Get
            Return Me.addressStateField
        End Get
        Set
            Me.addressStateField = value
            Me.RaisePropertyChanged("AddressState")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property AddressZipCode() As String
        Get
            Return Me.addressZipCodeField
        End Get
        Set
            Me.addressZipCodeField = value
            Me.RaisePropertyChanged("AddressZipCode")
        End Set
    End Property
    
    ''' <summary>
    ''' With no handlers attached, RaiseEvent does nothing, so the setters work without any
    ''' subscriber.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' In Visual Basic, only the declaring class can raise an event. Making this helper Protected
    ''' is what lets the derived types further down (for example PartyAddressType and PartyNameType)
    ''' raise the inherited PropertyChanged from their own setters.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class AddressForeignType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A foreign address held as four unstructured lines, with no separate city, state or postal
    ''' fields. Any such breakdown has to be packed into the line text by the caller. The elements
    ''' are written in the order AddressLine1 to AddressLine4.
    ''' </summary>
    Private addressLine1Field As String
    
    Private addressLine2Field As String
    
    Private addressLine3Field As String
    
    Private addressLine4Field As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property AddressLine1() As String
        Get
            Return Me.addressLine1Field
        End Get
        Set
            ' As in the other classes, the store comes first and the notification second, so
            ' handlers observe the updated line.
            Me.addressLine1Field = value
            Me.RaisePropertyChanged("AddressLine1")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property AddressLine2() As String
        Get
            Return Me.addressLine2Field
        End Get
        Set
            Me.addressLine2Field = value
            Me.RaisePropertyChanged("AddressLine2")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property AddressLine3() As String
        Get
            Return Me.addressLine3Field
        End Get
        Set
            Me.addressLine3Field = value
            Me.RaisePropertyChanged("AddressLine3")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property AddressLine4() As String
        Get
            Return Me.addressLine4Field
        End Get
        Set
            Me.addressLine4Field = value
            Me.RaisePropertyChanged("AddressLine4")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own PropertyChanged event. A handler attached to an
    ''' AddressForeignType hears nothing from the PartyAddressBaseType that contains it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyAddressType))>  _
Partial Public Class PartyAddressBaseType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds exactly one address object, typed as Object so that it can carry any of the three
    ''' address shapes listed on Item. Which XML element appears is decided from this object's
    ''' runtime type when serializing.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' A choice between three elements at one position, which is why all three share Order 0. For
    ''' example, assigning a new AddressForeignType writes an AddressForeign element, and reading an
    ''' AddressUSStandard element creates an AddressUSStandardType. Any other object type compiles,
    ''' because the property is Object, but XmlSerializer rejects it when serializing. Nothing
    ''' writes no address element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AddressUSNonStandard", GetType(AddressUSNonStandardType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("AddressUSStandard", GetType(AddressUSStandardType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("AddressForeign", GetType(AddressForeignType), Order:=0)>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            ' Replacing the whole address object raises only "Item". Changes made later inside the
            ' stored address raise that object's own event, not this one.
            Me.itemField = value
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PartyAddressType
    Inherits PartyAddressBaseType
    
    ''' <summary>
    ''' Adds four true/false flags, serialized as XML attributes on the same element that carries
    ''' the inherited Item address choice. Because these are plain Booleans with no matching
    ''' Specified property, XmlSerializer writes every flag, so an untouched flag still appears as
    ''' false.
    ''' </summary>
    Private caseCorrespondenceIndicatorField As Boolean
    
    Private partyCorrespondenceIndicatorField As Boolean
    
    Private currentKnownAddressIndicatorField As Boolean
    
    Private undeliverableIndicatorField As Boolean
    
    ''' <summary>
    ''' The attribute name is taken from the property name, so it is written in lower camel case
    ''' exactly as spelled here.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property caseCorrespondenceIndicator() As Boolean
        Get
            Return Me.caseCorrespondenceIndicatorField
        End Get
        Set
            Me.caseCorrespondenceIndicatorField = value
            ' The setter calls the inherited protected RaisePropertyChanged, because the derived
            ' class cannot raise the base class event directly.
            Me.RaisePropertyChanged("caseCorrespondenceIndicator")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property partyCorrespondenceIndicator() As Boolean
        Get
            Return Me.partyCorrespondenceIndicatorField
        End Get
        Set
            Me.partyCorrespondenceIndicatorField = value
            Me.RaisePropertyChanged("partyCorrespondenceIndicator")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentKnownAddressIndicator() As Boolean
        Get
            Return Me.currentKnownAddressIndicatorField
        End Get
        Set
            Me.currentKnownAddressIndicatorField = value
            Me.RaisePropertyChanged("currentKnownAddressIndicator")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property undeliverableIndicator() As Boolean
        Get
            Return Me.undeliverableIndicatorField
        End Get
        Set
            ' When an attribute is missing on read, the serializer does not assign it and the flag
            ' keeps its default of False.
            Me.undeliverableIndicatorField = value
            Me.RaisePropertyChanged("undeliverableIndicator")
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class SuffixNameTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Pairs a code, written as an attribute, with free text, written as the element's own content.
    ''' Both parts are optional strings and are not checked against each other.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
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
    ''' XmlText makes Value the element's text content. Because of this, the class cannot also
    ''' declare child elements without changing its XML shape.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            ' Visual Basic is not case-sensitive, and the setter's implicit parameter value
            ' shadows the property Value. This line therefore stores the parameter and does not
            ' call the property recursively.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PrefixNameTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same code-plus-text shape as the suffix type, used for the name prefix. The two classes are
    ''' separate types with identical members, so one cannot be assigned where the other is
    ''' expected.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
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
    
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            ' The same shadowing applies here: value is the setter parameter, not the Value
            ' property.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonNameType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A structured personal name made of a prefix, given, middle and surname parts, a suffix, and
    ''' a separate full-name string. The six elements are written in that order.
    ''' </summary>
    Private personPrefixNameField As PrefixNameTypeCodeTextType
    
    Private personGivenNameField As String
    
    Private personMiddleNameField As String
    
    Private personSurNameField As String
    
    Private personSuffixNameField As SuffixNameTypeCodeTextType
    
    Private personFullNameField As String
    
    ''' <summary>
    ''' IsNullable=true changes how Nothing is written. A missing prefix becomes an empty element
    ''' marked xsi:nil="true" instead of being left out, while the plain string parts are simply
    ''' omitted when Nothing.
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
    
    ''' <summary>
    ''' Like the prefix, a Nothing suffix is written as a nil element rather than dropped.
    ''' </summary>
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
    ''' The full name is stored independently and is never built from the other parts. Setting the
    ''' given name or surname leaves this value unchanged, so callers must keep the two in step
    ''' themselves.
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyNameType))>  _
Partial Public Class PartyNameBaseType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds a single name, typed as Object, that is either a structured PersonNameType or a plain
    ''' String. XmlInclude registers PartyNameType so that instances of it stored in
    ''' PartyNameBaseType properties are recognized when reading and writing.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' The runtime type selects the element. Assigning a PersonNameType writes PersonName, while
    ''' assigning any String writes BusinessName with that text. Other object types fail at
    ''' serialization, and Nothing writes neither element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PersonName", GetType(PersonNameType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("BusinessName", GetType(String), Order:=0)>  _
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PartyNameType
    Inherits PartyNameBaseType
    
    ''' <summary>
    ''' Adds two attributes to the inherited name choice. The Boolean currentNameIndicator is always
    ''' written, even when False, while nameTypeText is left out when Nothing.
    ''' </summary>
    Private currentNameIndicatorField As Boolean
    
    Private nameTypeTextField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentNameIndicator() As Boolean
        Get
            Return Me.currentNameIndicatorField
        End Get
        Set
            ' A PartyNameType placed in DefendantType.PartyName is written with an xsi:type
            ' attribute, because that property is declared as the base type.
            Me.currentNameIndicatorField = value
            Me.RaisePropertyChanged("currentNameIndicator")
        End Set
    End Property
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class IntegrationIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Wraps a single ID string in its own element. DefendantType uses it as PartyKey, so an absent
    ''' key means the whole wrapper is Nothing, not just an empty ID.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class DefendantType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The defendant record. It gathers the key, the main and alternate names, an address,
    ''' telephone numbers, email, birth dates, citizenship, marital status, languages, interpreter
    ''' need, assigned IDs and physical details. The thirteen serialized elements use Order 0 to 12,
    ''' with InterpreterNeededIndicatorSpecified excluded from the XML.
    ''' </summary>
    Private partyKeyField As IntegrationIDType
    
    Private partyNameField As PartyNameBaseType
    
    ''' <summary>
    ''' The array properties are written as repeated elements with no wrapper element around them. A
    ''' Nothing array and an empty array both produce no elements, and reading a document with none
    ''' leaves the field Nothing.
    ''' </summary>
    Private partyAlternateNameField() As DefendantTypePartyAlternateName
    
    Private partyAddressField As PartyAddressBaseType
    
    Private partyTelephoneNumberField() As TelephoneNumberBaseType
    
    Private partyEmailField As String
    
    ''' <summary>
    ''' Stored as an array, so several birth dates can be serialized as repeated PersonBirthDate
    ''' elements.
    ''' </summary>
    Private personBirthDateField() As Date
    
    Private personCitizenshipTextField As CountryTypeCodeTextType
    
    Private maritalStatusTextField As MaritalStatusCodeTextType
    
    Private foreignLanguageTextField() As ForeignLanguageTextType
    
    ''' <summary>
    ''' A Boolean cannot be Nothing, so "not provided" is tracked separately by the Specified flag
    ''' that follows.
    ''' </summary>
    Private interpreterNeededIndicatorField As Boolean
    
    ''' <summary>
    ''' XmlSerializer recognizes the Specified suffix. It writes InterpreterNeededIndicator only
    ''' when this flag is True, and sets the flag to True on reading when the element is present.
    ''' </summary>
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
    
    ''' <summary>
    ''' Declared as PartyNameBaseType, so it accepts either the base or PartyNameType. The derived
    ''' form is marked in the XML with xsi:type.
    ''' </summary>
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
    ''' An array of the anonymous alternate-name type. Each entry becomes its own PartyAlternateName
    ''' element, carrying a name choice and an optional nameTypeText attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PartyAlternateName", Order:=2)>  _
    Public Property PartyAlternateName() As DefendantTypePartyAlternateName()
        Get
            Return Me.partyAlternateNameField
        End Get
        Set
            ' Replacing the array raises the event. Writing into one slot of the existing array
            ' does not go through this setter, so no notification is sent.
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
    ''' DataType anyURI only sets the XML schema type. The string is written as given and is not
    ''' checked as an email address here.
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
    ''' DataType "date" writes just the calendar day of each Date and drops the time of day. Any
    ''' time part therefore does not survive a round trip.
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
    
    ''' <summary>
    ''' Nothing is written as a nil PersonCitizenshipText element, not omitted, because of
    ''' IsNullable.
    ''' </summary>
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
    ''' IsNullable on an array element applies to the entries. A Nothing entry inside a non-empty
    ''' array is written as a nil ForeignLanguageText element in its position.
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
    ''' Setting this property alone is not enough to emit it. For example, setting it to True while
    ''' InterpreterNeededIndicatorSpecified stays False writes no element, so callers must set both.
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
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still uses it, matching it by
    ''' the name InterpreterNeededIndicator plus Specified, so renaming either property breaks that
    ''' link.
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
    
    ''' <summary>
    ''' Order 11 and 12 place the assigned-ID and physical-detail groups last, after the interpreter
    ''' indicator, whether or not that indicator is written.
    ''' </summary>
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class DefendantTypePartyAlternateName
    Inherits PartyNameBaseType
    
    ''' <summary>
    ''' An anonymous type used only as the item type of DefendantType.PartyAlternateName. It adds
    ''' just a nameTypeText attribute to the inherited name choice, with no currentNameIndicator.
    ''' Its backing field is separate from the field of the same name in PartyNameType.
    ''' </summary>
    Private nameTypeTextField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property nameTypeText() As String
        Get
            Return Me.nameTypeTextField
        End Get
        Set
            Me.nameTypeTextField = value
            ' Notification goes through the RaisePropertyChanged inherited from PartyNameBaseType,
            ' so listeners subscribe to the base class event to observe this attribute.
            Me.RaisePropertyChanged("nameTypeText")
        End Set
    End Property
End Class
