' Holds the XML-serializable data shapes for a court party record: US non-standard and foreign
' addresses, a party address that carries correspondence flags, person and business names, an
' integration key, and a defendant record that nests all of these. XmlSerializer reads and writes
' them: each XmlElementAttribute Order fixes the element sequence, XmlAttributeAttribute and
' XmlTextAttribute move values into attributes and element text, and properties typed Object act
' as XML choices whose element name matches the runtime type. Every property setter stores the
' value first and then raises PropertyChanged. Derived classes raise it through the Protected
' RaisePropertyChanged they inherit.
Option Strict On
Option Explicit On



'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AddressUSNonStandardType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A Nothing here means XmlSerializer writes no AddressLine1 element, because the property is
    ''' not marked IsNullable. An empty string still produces an empty element.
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
            ' The field is assigned before the event fires, so a handler that reads the property
            ' back sees the new value. There is no equality check, so assigning the same value
            ' again still notifies listeners.
            Me.addressLine1Field = value
            ' The literal has to match the property name exactly. If the property is renamed and
            ' this string is not, data-binding listeners that filter on the name stop updating.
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
            ' The zip code is kept as a string, so any leading zeros and separators survive a
            ' round trip unchanged.
            Return Me.addressZipCodeField
        End Get
        Set
            Me.addressZipCodeField = value
            Me.RaisePropertyChanged("AddressZipCode")
        End Set
    End Property
    
    ''' <summary>
    ''' VB generates a hidden backing field named PropertyChangedEvent for this event, and
    ''' RaisePropertyChanged reads that field directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Derived classes cannot use RaiseEvent on an event declared in a base class. This Protected
    ''' helper is therefore how PartyAddressType and other subclasses send notifications.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The handler is copied to a local first. If another thread removes the last subscriber
        ' between the null test and the call, the local still holds the delegate, so the call does
        ' not hit Nothing.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' When there are no subscribers the delegate is Nothing and the call is skipped. Setting a
        ' property on an unobserved object never throws from here.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AddressForeignType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A foreign address has four free-form lines and no separate city, state or zip fields. Any
    ''' such data has to be placed into these lines by the caller.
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
            ' With Order 3 as its highest value, AddressLine4 is always written last among this
            ' type's elements.
            Me.RaisePropertyChanged("AddressLine4")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This follows the same local-copy pattern as the helper in AddressUSNonStandardType. Each
    ''' class that implements INotifyPropertyChanged declares its own copy.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyAddressType)),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PartyAddressBaseType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds exactly one of three address shapes, or Nothing. It is typed Object because the XML
    ''' allows a choice of element rather than a single fixed type.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AddressUSNonStandard", GetType(AddressUSNonStandardType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("AddressUSStandard", GetType(AddressUSStandardType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("AddressForeign", GetType(AddressForeignType), Order:=0)>  _
    Public Property Item() As Object
        Get
            ' On deserialization the element name decides the type stored here. For example, an
            ' AddressForeign element comes back as an AddressForeignType instance.
            Return Me.itemField
        End Get
        Set
            ' On serialization the runtime type of the value chooses the element name. An
            ' AddressUSNonStandardType is written as AddressUSNonStandard. A value of any type not
            ' listed above makes XmlSerializer throw InvalidOperationException, and Nothing writes
            ' no element at all.
            Me.itemField = value
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
    ''' <summary>
    ''' PartyAddressType inherits this event and raises it through the base class's
    ''' RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PartyAddressType
    Inherits PartyAddressBaseType
    
    ''' <summary>
    ''' PartyAddressType adds four Boolean flags on top of the inherited Item choice. They are XML
    ''' attributes with no Specified companions, so XmlSerializer always writes all four, and any
    ''' flag never set is written as false.
    ''' </summary>
    Private caseCorrespondenceIndicatorField As Boolean
    
    Private partyCorrespondenceIndicatorField As Boolean
    
    Private currentKnownAddressIndicatorField As Boolean
    
    Private undeliverableIndicatorField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property caseCorrespondenceIndicator() As Boolean
        Get
            ' The XmlIncludeAttribute on PartyAddressBaseType is what lets an instance of this
            ' class sit in a base-typed property such as DefendantType.PartyAddress. In that case
            ' the element carries an xsi:type naming this type.
            Return Me.caseCorrespondenceIndicatorField
        End Get
        Set
            ' The PropertyChanged raised here is the base class's event, reached through the
            ' inherited Protected helper.
            Me.caseCorrespondenceIndicatorField = value
            Me.RaisePropertyChanged("caseCorrespondenceIndicator")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentKnownAddressIndicator() As Boolean
        Get
            ' Reading this flag when the XML had no currentKnownAddressIndicator attribute gives
            ' False, so a missing attribute cannot be told apart from an explicit false.
            Return Me.currentKnownAddressIndicatorField
        End Get
        Set
            Me.currentKnownAddressIndicatorField = value
            Me.RaisePropertyChanged("currentKnownAddressIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property undeliverableIndicator() As Boolean
        Get
            Return Me.undeliverableIndicatorField
        End Get
        Set
            Me.undeliverableIndicatorField = value
            Me.RaisePropertyChanged("undeliverableIndicator")
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SuffixNameTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The code goes into an XML attribute, while valueField becomes the element's text content.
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
            ' XmlTextAttribute places this string inside the element rather than in a child
            ' element. For example, code "JR" with Value "Jr." under PersonSuffixName serializes
            ' as PersonSuffixName code="JR" with the text Jr. as its content.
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
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PrefixNameTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This has the same shape as SuffixNameTypeCodeTextType: a code attribute plus text content.
    ''' The element name comes from whichever property holds the instance.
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
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PersonNameType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Because the property is IsNullable, a Nothing prefix is written as an empty PersonPrefixName
    ''' element with xsi:nil="true" instead of being left out.
    ''' </summary>
    Private personPrefixNameField As PrefixNameTypeCodeTextType
    
    Private personGivenNameField As String
    
    Private personMiddleNameField As String
    
    Private personSurNameField As String
    
    Private personSuffixNameField As SuffixNameTypeCodeTextType
    
    ''' <summary>
    ''' The full name is stored on its own and is never derived from the other parts. Changing the
    ''' given name or surname leaves it as it was.
    ''' </summary>
    Private personFullNameField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PersonGivenName() As String
        Get
            ' Plain string elements such as this one are omitted when Nothing, unlike the prefix
            ' and suffix, which are written as nil elements.
            Return Me.personGivenNameField
        End Get
        Set
            Me.personGivenNameField = value
            Me.RaisePropertyChanged("PersonGivenName")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property PersonSuffixName() As SuffixNameTypeCodeTextType
        Get
            ' A suffix set to Nothing is serialized as a nil element, just like the prefix.
            Return Me.personSuffixNameField
        End Get
        Set
            Me.personSuffixNameField = value
            Me.RaisePropertyChanged("PersonSuffixName")
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyNameType)),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PartyNameBaseType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds either a business name or a person name. The element name chosen on serialization
    ''' depends on the value's runtime type.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BusinessName", GetType(String), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("PersonName", GetType(PersonNameType), Order:=0)>  _
    Public Property Item() As Object
        Get
            ' Deserializing a BusinessName element stores a String here, and a PersonName element
            ' stores a PersonNameType. Callers must test the type before casting.
            Return Me.itemField
        End Get
        Set
            ' Assigning a String writes a BusinessName element, and a PersonNameType writes a
            ' PersonName element. Any other type makes serialization throw
            ' InvalidOperationException.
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
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PartyNameType
    Inherits PartyNameBaseType
    
    ''' <summary>
    ''' This flag is a value-type attribute with no Specified companion, so it is always written. A
    ''' name that was never flagged is emitted as currentNameIndicator="false".
    ''' </summary>
    Private currentNameIndicatorField As Boolean
    
    ''' <summary>
    ''' Unlike the Boolean flag, a Nothing nameTypeText leaves the attribute out of the XML
    ''' entirely.
    ''' </summary>
    Private nameTypeTextField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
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

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class IntegrationIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Wraps the identifier as a child ID element instead of an attribute, so a PartyKey serializes
    ''' as PartyKey containing an ID element.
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
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DefendantType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The party key comes first in element order. A defendant with no key writes no PartyKey
    ''' element.
    ''' </summary>
    Private partyKeyField As IntegrationIDType
    
    ''' <summary>
    ''' This property is typed as the base class. The XmlIncludeAttribute on PartyNameBaseType lets
    ''' a PartyNameType assigned here serialize with xsi:type, so its two attributes are kept.
    ''' </summary>
    Private partyNameField As PartyNameBaseType
    
    ''' <summary>
    ''' Each array entry becomes its own PartyAlternateName element placed directly under the
    ''' defendant, with no wrapper element. A Nothing or empty array writes none.
    ''' </summary>
    Private partyAlternateNameField() As DefendantTypePartyAlternateName
    
    Private partyAddressField As PartyAddressBaseType
    
    ''' <summary>
    ''' Each telephone entry is likewise a repeated PartyTelephoneNumber element without a wrapper
    ''' element.
    ''' </summary>
    Private partyTelephoneNumberField() As TelephoneNumberBaseType
    
    ''' <summary>
    ''' The anyURI data type maps to a plain string. XmlSerializer writes the text as it is.
    ''' </summary>
    Private partyEmailField As String
    
    ''' <summary>
    ''' With DataType "date", each Date is written in xs:date form and its time of day is dropped.
    ''' For example, a value of 5:30 PM on a day is written as that day alone, and reads back as
    ''' midnight of that day.
    ''' </summary>
    Private personBirthDateField() As Date
    
    Private personCitizenshipTextField As CountryTypeCodeTextType
    
    Private maritalStatusTextField As MaritalStatusCodeTextType
    
    ''' <summary>
    ''' IsNullable applies to each array entry. A Nothing entry is written as a nil
    ''' ForeignLanguageText element instead of being skipped, so the number of entries survives a
    ''' round trip.
    ''' </summary>
    Private foreignLanguageTextField() As ForeignLanguageTextType
    
    ''' <summary>
    ''' Holds the indicator value itself. Whether it reaches the XML at all depends on
    ''' interpreterNeededIndicatorFieldSpecified.
    ''' </summary>
    Private interpreterNeededIndicatorField As Boolean
    
    ''' <summary>
    ''' XmlSerializer treats a Boolean property named after another property plus "Specified" as
    ''' that property's presence flag. The setter of InterpreterNeededIndicator does not change it.
    ''' </summary>
    Private interpreterNeededIndicatorFieldSpecified As Boolean
    
    Private personAssignedIDDetailsField As DefendantTypePersonAssignedIDDetails
    
    Private personPhysicalDetailsField As DefendantTypePersonPhysicalDetails
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property InterpreterNeededIndicator() As Boolean
        Get
            ' When the XML has no InterpreterNeededIndicator element, this reads False and
            ' InterpreterNeededIndicatorSpecified stays False. Check that flag to tell a missing
            ' element from an explicit false.
            Return Me.interpreterNeededIndicatorField
        End Get
        Set
            ' Setting only this property does not make it serialize. For example,
            ' InterpreterNeededIndicator = True with Specified still False writes no element, and
            ' a reader sees the indicator as absent.
            Me.interpreterNeededIndicatorField = value
            Me.RaisePropertyChanged("InterpreterNeededIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InterpreterNeededIndicatorSpecified() As Boolean
        Get
            ' XmlIgnoreAttribute keeps this flag out of the XML itself. XmlSerializer still
            ' consults it when writing and sets it to True when the element appears during
            ' reading.
            Return Me.interpreterNeededIndicatorFieldSpecified
        End Get
        Set
            Me.interpreterNeededIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("InterpreterNeededIndicatorSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property PersonAssignedIDDetails() As DefendantTypePersonAssignedIDDetails
        Get
            ' Written after the interpreter indicator and before the physical details, matching
            ' Order 11.
            Return Me.personAssignedIDDetailsField
        End Get
        Set
            Me.personAssignedIDDetailsField = value
            Me.RaisePropertyChanged("PersonAssignedIDDetails")
        End Set
    End Property
    
    '''<remarks/>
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
    
    ''' <summary>
    ''' PropertyChanged raised for InterpreterNeededIndicatorSpecified is separate from the one for
    ''' InterpreterNeededIndicator. A listener that needs both changes must handle both names.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.example/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DefendantTypePartyAlternateName
    Inherits PartyNameBaseType
    
    ''' <summary>
    ''' AnonymousType marks this as the inline type of the PartyAlternateName element rather than a
    ''' named schema type. It inherits the business-name or person-name choice in Item and adds only
    ''' a nameTypeText attribute, with no currentNameIndicator.
    ''' </summary>
    Private nameTypeTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property nameTypeText() As String
        Get
            Return Me.nameTypeTextField
        End Get
        Set
            Me.nameTypeTextField = value
            ' This raises the event declared in PartyNameBaseType through the inherited helper, so
            ' one PropertyChanged subscription receives changes to both Item and nameTypeText.
            Me.RaisePropertyChanged("nameTypeText")
        End Set
    End Property
End Class
