' Defines the classes that map citation XML, including the cited party and its name and address
' parts, to objects that XmlSerializer can read and write. Element order, attributes, element text
' and choice elements are all set by serializer attributes, so these attributes fix the XML shape.
' A choice element is held as one Object property whose runtime type picks the element name. Every
' setter stores the new value and then raises PropertyChanged with the property's name, so bound
' views or listeners see each assignment. Each class has its own copy of the event helper, except
' PartyNameType, which reuses the one it inherits.
Option Strict On
Option Explicit On



''' <summary>
''' Maps a parking space identifier that the schema declares inline, which is why AnonymousType is
''' true and no named schema type exists for it. DebuggerStepThrough makes the debugger step over
''' these accessors, so breakpoints must be set inside them on purpose.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3", AnonymousType:=true)>  _
Public Class CaseGetCitationDocumentTypeCitationIncidentParkingSpaceParkingSpaceIdentifier
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until set; a Nothing string is left out of the output rather than written as
    ''' an empty element.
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
            ' The notification is raised after the field is stored, so a handler that reads ID
            ' sees the new value. It is raised even when the value has not changed.
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    ''' <summary>
    ''' VB creates a hidden backing field named PropertyChangedEvent for this event;
    ''' RaisePropertyChanged reads that field directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected rather than Private so that a derived class can raise notifications for its own
    ''' properties without declaring the event again.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate into a local first means that if another thread removes the last
        ' handler between the check and the call, this call still uses the non-null copy.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing, and the call is skipped instead of
        ' throwing.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3", AnonymousType:=true), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
 Public Class CaseGetCitationDocumentTypeCitationCitee
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The Order values on these properties, from 0 to 9, fix the element sequence. A new element
    ''' must be given an Order that fits, and every element in the class needs one once any element
    ''' has one.
    ''' </summary>
    Private partyKeyField As IntegrationIDType

    Private citeeInvolvementTextField As CiteeInvolvementTypeCodeTextType

    Private partyNameField As PartyNameBaseType

    Private partyAddressField As PartyAddressBaseType

    ''' <summary>
    ''' Date is a value type and can never be Nothing, so on its own it cannot show that the birth
    ''' date is absent; the flag below carries that.
    ''' </summary>
    Private personBirthDateField As Date

    ''' <summary>
    ''' By XmlSerializer convention, a Boolean named after a property plus "Specified" decides
    ''' whether that element is written, and the serializer sets it to True when it reads the
    ''' element. Setting PersonBirthDate alone without setting this to True leaves the birth date
    ''' out of the output.
    ''' </summary>
    Private personBirthDateFieldSpecified As Boolean

    Private personAssignedIDDetailsField As CaseGetCitationDocumentTypeCitationCiteePersonAssignedIDDetails

    Private personPhysicalDetailsField As CaseGetCitationDocumentTypeCitationCiteePersonPhysicalDetails

    ''' <summary>
    ''' No Specified flag goes with this Boolean, so it is always written; an object that was never
    ''' set produces a false value, not a missing element.
    ''' </summary>
    Private fingerPrintedIndicatorField As Boolean

    Private inCustodyIndicatorField As Boolean

    ''' <summary>
    ''' Lets InCustodyIndicator be left out of the output, which a plain Boolean cannot be. This
    ''' keeps "not reported" apart from False.
    ''' </summary>
    Private inCustodyIndicatorFieldSpecified As Boolean

    Private identificationMethodTextField As CaseGetCitationDocumentTypeCitationCiteeIdentificationMethodText

    ''' <summary>
    ''' IdentificationMethodText is typed as a class that is not shown here. It has a Specified
    ''' flag, so by the serializer's convention it may be a value type such as an enum; set this
    ''' flag to True, or the value is not written.
    ''' </summary>
    Private identificationMethodTextFieldSpecified As Boolean

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property PartyKey() As IntegrationIDType
        Get
            Return Me.partyKeyField
        End Get
        Set
            Me.partyKeyField = value
            Me.RaisePropertyChanged("PartyKey")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
    Public Property CiteeInvolvementText() As CiteeInvolvementTypeCodeTextType
        Get
            Return Me.citeeInvolvementTextField
        End Get
        Set
            Me.citeeInvolvementTextField = value
            Me.RaisePropertyChanged("CiteeInvolvementText")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property PartyName() As PartyNameBaseType
        Get
            Return Me.partyNameField
        End Get
        Set
            Me.partyNameField = value
            Me.RaisePropertyChanged("PartyName")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property PartyAddress() As PartyAddressBaseType
        Get
            Return Me.partyAddressField
        End Get
        Set
            Me.partyAddressField = value
            Me.RaisePropertyChanged("PartyAddress")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)> _
    Public Property PersonBirthDate() As Date
        Get
            Return Me.personBirthDateField
        End Get
        Set
            Me.personBirthDateField = value
            Me.RaisePropertyChanged("PersonBirthDate")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PersonBirthDateSpecified() As Boolean
        Get
            Return Me.personBirthDateFieldSpecified
        End Get
        Set
            ' Raises a notification of its own, so listeners see a change to presence separately
            ' from a change to the birth date value.
            Me.personBirthDateFieldSpecified = value
            Me.RaisePropertyChanged("PersonBirthDateSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property PersonAssignedIDDetails() As CaseGetCitationDocumentTypeCitationCiteePersonAssignedIDDetails
        Get
            Return Me.personAssignedIDDetailsField
        End Get
        Set
            Me.personAssignedIDDetailsField = value
            Me.RaisePropertyChanged("PersonAssignedIDDetails")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
    Public Property PersonPhysicalDetails() As CaseGetCitationDocumentTypeCitationCiteePersonPhysicalDetails
        Get
            Return Me.personPhysicalDetailsField
        End Get
        Set
            Me.personPhysicalDetailsField = value
            Me.RaisePropertyChanged("PersonPhysicalDetails")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
    Public Property FingerPrintedIndicator() As Boolean
        Get
            Return Me.fingerPrintedIndicatorField
        End Get
        Set
            ' Writing False to this property is the same as leaving it unset, because the default
            ' is False and the element is written either way.
            Me.fingerPrintedIndicatorField = value
            Me.RaisePropertyChanged("FingerPrintedIndicator")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
    Public Property InCustodyIndicator() As Boolean
        Get
            Return Me.inCustodyIndicatorField
        End Get
        Set
            Me.inCustodyIndicatorField = value
            Me.RaisePropertyChanged("InCustodyIndicator")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property InCustodyIndicatorSpecified() As Boolean
        Get
            Return Me.inCustodyIndicatorFieldSpecified
        End Get
        Set
            Me.inCustodyIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("InCustodyIndicatorSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
    Public Property IdentificationMethodText() As CaseGetCitationDocumentTypeCitationCiteeIdentificationMethodText
        Get
            ' Ignored by the serializer on output unless IdentificationMethodTextSpecified is
            ' True; after reading, the flag is True only if the element appeared.
            Return Me.identificationMethodTextField
        End Get
        Set
            Me.identificationMethodTextField = value
            Me.RaisePropertyChanged("IdentificationMethodText")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IdentificationMethodTextSpecified() As Boolean
        Get
            Return Me.identificationMethodTextFieldSpecified
        End Get
        Set
            Me.identificationMethodTextFieldSpecified = value
            Me.RaisePropertyChanged("IdentificationMethodTextSpecified")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The same copy-then-invoke pattern as in the other classes; each class keeps its own event,
    ''' so handlers attached to a Citee do not hear changes inside its PartyName or PartyAddress
    ''' objects.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyNameType)), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class PartyNameBaseType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Holds exactly one choice: a String or a PersonNameType. Other types have no mapped element
    ''' name.
    ''' </summary>
    Private itemField As Object

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BusinessName", GetType(String), Order:=0), _
     System.Xml.Serialization.XmlElementAttribute("PersonName", GetType(PersonNameType), Order:=0)> _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            ' Replacing the choice with the other kind raises only an "Item" notification;
            ' listeners must check the new value's type to see which kind of name it now holds.
            Me.itemField = value
            Me.RaisePropertyChanged("Item")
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class PersonNameType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The fields are written in the order 0 to 5 given on their properties. Nothing here keeps
    ''' PersonFullName in step with the separate name parts; each is stored and written on its own.
    ''' </summary>
    Private personPrefixNameField As PrefixNameTypeCodeTextType

    Private personGivenNameField As String

    Private personMiddleNameField As String

    Private personSurNameField As String

    Private personSuffixNameField As SuffixNameTypeCodeTextType

    Private personFullNameField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
    Public Property PersonPrefixName() As PrefixNameTypeCodeTextType
        Get
            Return Me.personPrefixNameField
        End Get
        Set
            Me.personPrefixNameField = value
            Me.RaisePropertyChanged("PersonPrefixName")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property PersonGivenName() As String
        Get
            Return Me.personGivenNameField
        End Get
        Set
            Me.personGivenNameField = value
            Me.RaisePropertyChanged("PersonGivenName")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property PersonMiddleName() As String
        Get
            Return Me.personMiddleNameField
        End Get
        Set
            Me.personMiddleNameField = value
            Me.RaisePropertyChanged("PersonMiddleName")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property PersonSurName() As String
        Get
            Return Me.personSurNameField
        End Get
        Set
            Me.personSurNameField = value
            Me.RaisePropertyChanged("PersonSurName")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)> _
    Public Property PersonSuffixName() As SuffixNameTypeCodeTextType
        Get
            Return Me.personSuffixNameField
        End Get
        Set
            Me.personSuffixNameField = value
            Me.RaisePropertyChanged("PersonSuffixName")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class PrefixNameTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Written as an XML attribute named code on the element, while valueField becomes the
    ''' element's text. For example, code "DR" with Value "Doctor" gives code="DR" as the attribute
    ''' and Doctor as the text.
    ''' </summary>
    Private codeField As String

    Private valueField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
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
    <System.Xml.Serialization.XmlTextAttribute()> _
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SuffixNameTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shaped the same as PrefixNameTypeCodeTextType, but it is a separate class, so the two are
    ''' not interchangeable in the properties that use them.
    ''' </summary>
    Private codeField As String

    Private valueField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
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
    <System.Xml.Serialization.XmlTextAttribute()> _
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PartyNameType
    Inherits PartyNameBaseType
    
    ''' <summary>
    ''' Written as an attribute with no Specified flag, so currentNameIndicator is always written
    ''' and is False unless set.
    ''' </summary>
    Private currentNameIndicatorField As Boolean
    
    Private nameTypeTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentNameIndicator() As Boolean
        Get
            Return Me.currentNameIndicatorField
        End Get
        Set
            Me.currentNameIndicatorField = value
            ' Calls the inherited Protected RaisePropertyChanged, so these notifications go
            ' through the base class's single PropertyChanged event.
            Me.RaisePropertyChanged("currentNameIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property nameTypeText() As String
        Get
            ' A Nothing nameTypeText is left out of the output; an attribute cannot be written as
            ' nil.
            Return Me.nameTypeTextField
        End Get
        Set
            Me.nameTypeTextField = value
            Me.RaisePropertyChanged("nameTypeText")
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyAddressType)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PartyAddressBaseType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds one of three address classes, and its runtime type chooses among AddressForeign,
    ''' AddressUSNonStandard and AddressUSStandard. For example, assigning an
    ''' AddressUSNonStandardType instance produces an AddressUSNonStandard element.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AddressForeign", GetType(AddressForeignType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("AddressUSNonStandard", GetType(AddressUSNonStandardType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("AddressUSStandard", GetType(AddressUSStandardType), Order:=0)>  _
    Public Property Item() As Object
        Get
            ' Callers must check the type of the returned object before casting, since any of the
            ' three address classes may come back after reading.
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            Me.RaisePropertyChanged("Item")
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AddressForeignType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Free-form lines with no city, state or postal code fields; any structure of a foreign
    ''' address lives in the text of these four lines.
    ''' </summary>
    Private addressLine1Field As String
    
    Private addressLine2Field As String
    
    Private addressLine3Field As String
    
    Private addressLine4Field As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property AddressLine1() As String
        Get
            Return Me.addressLine1Field
        End Get
        Set
            Me.addressLine1Field = value
            Me.RaisePropertyChanged("AddressLine1")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AddressUSNonStandardType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Adds AddressCity, AddressState and AddressZipCode after three free lines. Each is a plain
    ''' string with no format check, so a value such as "55101-1234" or "St Paul" is stored and
    ''' written as given.
    ''' </summary>
    Private addressLine1Field As String
    
    Private addressLine2Field As String
    
    Private addressLine3Field As String
    
    Private addressCityField As String
    
    Private addressStateField As String
    
    Private addressZipCodeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property AddressLine1() As String
        Get
            Return Me.addressLine1Field
        End Get
        Set
            Me.addressLine1Field = value
            Me.RaisePropertyChanged("AddressLine1")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raised by every setter in this class even when the new value equals the old one, so
    ''' listeners may see repeated notifications for the same data.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
