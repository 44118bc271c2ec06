' Holds data classes that System.Xml.Serialization.XmlSerializer maps to and from elements in one
' XML namespace: a person's assigned identifiers, physical details and ethnicity. Each class keeps
' one private field per property. Every setter stores the value and then raises PropertyChanged
' with the property's name, so bound views and other listeners see each assignment.
' PersonAssignedIDDetailsType gathers arrays of identifier objects, and most of their classes add
' a currentKnownIndicator attribute on top of a base ID type. PersonPhysicalDetailsType reaches a
' PersonEthnicityType among its other detail objects. Element order on the wire comes from the
' Order values, not from declaration order.
Option Strict On
Option Explicit On



''' <summary>
''' Serializable and XmlType tie this class to the namespace shared by every class here, and
''' DebuggerStepThrough makes the debugger step over its accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonAssignedIDDetailsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each ID field is an array so its element can repeat. When serializing, Nothing or an empty
    ''' array writes no element of that name.
    ''' </summary>
    Private personIDField() As PersonIDType
    
    Private personSSNIDField() As PersonAssignedIDDetailsTypePersonSSNID
    
    Private personDriverLicenseIDField() As PersonAssignedIDDetailsTypePersonDriverLicenseID
    
    Private personFBIIDField() As PersonAssignedIDDetailsTypePersonFBIID
    
    Private personStateIDField() As PersonAssignedIDDetailsTypePersonStateID
    
    Private personOtherIDField() As PersonOtherIDType
    
    ''' <summary>
    ''' A named XmlElement on an array property writes each item as a sibling PersonID element with
    ''' no wrapping element. Order 0 puts these first, ahead of PersonSSNID at Order 1, and so on up
    ''' to PersonOtherID at Order 5. Once any element of a class has an Order, XmlSerializer
    ''' requires one on all of them, so a new property here needs an Order too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PersonID", Order:=0)>  _
    Public Property PersonID() As PersonIDType()
        Get
            Return Me.personIDField
        End Get
        Set
            ' The setter keeps the caller's array reference, not a copy. Changing items inside
            ' that array later raises no PropertyChanged; only assigning a new array does.
            Me.personIDField = value
            ' The event fires on every assignment, even when the new value equals the old one,
            ' because the setter makes no comparison.
            Me.RaisePropertyChanged("PersonID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PersonSSNID", Order:=1)>  _
    Public Property PersonSSNID() As PersonAssignedIDDetailsTypePersonSSNID()
        Get
            Return Me.personSSNIDField
        End Get
        Set
            Me.personSSNIDField = value
            Me.RaisePropertyChanged("PersonSSNID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PersonDriverLicenseID", Order:=2)>  _
    Public Property PersonDriverLicenseID() As PersonAssignedIDDetailsTypePersonDriverLicenseID()
        Get
            Return Me.personDriverLicenseIDField
        End Get
        Set
            Me.personDriverLicenseIDField = value
            Me.RaisePropertyChanged("PersonDriverLicenseID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PersonFBIID", Order:=3)>  _
    Public Property PersonFBIID() As PersonAssignedIDDetailsTypePersonFBIID()
        Get
            Return Me.personFBIIDField
        End Get
        Set
            Me.personFBIIDField = value
            Me.RaisePropertyChanged("PersonFBIID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PersonStateID", Order:=4)>  _
    Public Property PersonStateID() As PersonAssignedIDDetailsTypePersonStateID()
        Get
            Return Me.personStateIDField
        End Get
        Set
            Me.personStateIDField = value
            Me.RaisePropertyChanged("PersonStateID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PersonOtherID", Order:=5)>  _
    Public Property PersonOtherID() As PersonOtherIDType()
        Get
            Return Me.personOtherIDField
        End Get
        Set
            Me.personOtherIDField = value
            Me.RaisePropertyChanged("PersonOtherID")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners attach here. With none attached, RaiseEvent does nothing, so a setter then costs
    ''' little more than a field write.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Takes the property name as a plain string, so a misspelled name still raises the event, and
    ''' listeners that match on names would miss it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Passes Me as the sender, so a listener handling several objects can tell which one
        ' changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AnonymousType marks this as the inline schema type of the PersonSSNID elements of
''' PersonAssignedIDDetailsType rather than a named schema type. It extends PersonSSNIDType with one
''' XML attribute, so each element carries the base ID child plus currentKnownIndicator.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonAssignedIDDetailsTypePersonSSNID
    Inherits PersonSSNIDType
    
    ''' <summary>
    ''' Defaults to False. With no matching Specified member, XmlSerializer writes
    ''' currentKnownIndicator on every PersonSSNID element, so an unset value goes out as false.
    ''' </summary>
    Private currentKnownIndicatorField As Boolean
    
    ''' <summary>
    ''' XmlAttribute puts the value on the element's start tag rather than in a child element,
    ''' written in XML Schema boolean form as true or false.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentKnownIndicator() As Boolean
        Get
            Return Me.currentKnownIndicatorField
        End Get
        Set
            Me.currentKnownIndicatorField = value
            ' RaisePropertyChanged is inherited from PersonSSNIDType, so this change reaches
            ' listeners through the same PropertyChanged event as the base ID property.
            Me.RaisePropertyChanged("currentKnownIndicator")
        End Set
    End Property
End Class

''' <summary>
''' Named base type that carries one ID string; the anonymous PersonSSNID class above adds its
''' indicator attribute to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonSSNIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The element is not marked nullable, so when this is Nothing the ID element is left out on
    ''' serializing.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' With no name given, the element takes the property name, ID.
    ''' </summary>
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
    
    ''' <summary>
    ''' Protected so that derived classes such as PersonAssignedIDDetailsTypePersonSSNID can report
    ''' their own property changes through it, since a Visual Basic derived class cannot RaiseEvent
    ''' a base class's event directly.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Of the four anonymous ID types here, only this one pairs currentKnownIndicator with a Specified
''' flag, so only here can the attribute be left out entirely.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonAssignedIDDetailsTypePersonDriverLicenseID
    Inherits PersonDriverLicenseIDType
    
    Private currentKnownIndicatorField As Boolean
    
    ''' <summary>
    ''' Defaults to False, so a fresh instance writes no currentKnownIndicator attribute even after
    ''' currentKnownIndicator is set; callers must set currentKnownIndicatorSpecified to True as
    ''' well. When reading, XmlSerializer sets this True only if the attribute was present, which
    ''' separates a missing attribute from an explicit false.
    ''' </summary>
    Private currentKnownIndicatorFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentKnownIndicator() As Boolean
        Get
            Return Me.currentKnownIndicatorField
        End Get
        Set
            Me.currentKnownIndicatorField = value
            Me.RaisePropertyChanged("currentKnownIndicator")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by the name pattern
    ''' of member name plus Specified, so renaming either property breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property currentKnownIndicatorSpecified() As Boolean
        Get
            Return Me.currentKnownIndicatorFieldSpecified
        End Get
        Set
            ' Raises its own change notification, separate from the one for currentKnownIndicator,
            ' so a caller that sets both produces two events.
            Me.currentKnownIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("currentKnownIndicatorSpecified")
        End Set
    End Property
End Class

''' <summary>
''' Same shape as the SSN variant: PersonFBIIDType plus a currentKnownIndicator attribute that is
''' written on every element because it has no Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonAssignedIDDetailsTypePersonFBIID
    Inherits PersonFBIIDType
    
    Private currentKnownIndicatorField As Boolean
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentKnownIndicator() As Boolean
        Get
            Return Me.currentKnownIndicatorField
        End Get
        Set
            ' Change notification goes through the RaisePropertyChanged that this class inherits
            ' from PersonFBIIDType.
            Me.currentKnownIndicatorField = value
            Me.RaisePropertyChanged("currentKnownIndicator")
        End Set
    End Property
End Class

''' <summary>
''' Same layout as PersonSSNIDType, a single ID element with its own change event. The two classes
''' share no base class, so the serializer treats them as distinct schema types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonFBIIDType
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
''' Extends PersonStateIDType with the same currentKnownIndicator attribute as the SSN and FBI
''' variants, likewise without a Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonAssignedIDDetailsTypePersonStateID
    Inherits PersonStateIDType
    
    Private currentKnownIndicatorField As Boolean
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentKnownIndicator() As Boolean
        Get
            Return Me.currentKnownIndicatorField
        End Get
        Set
            Me.currentKnownIndicatorField = value
            Me.RaisePropertyChanged("currentKnownIndicator")
        End Set
    End Property
End Class

''' <summary>
''' Groups a person's physical description. The nullable members write an explicit nil element when
''' they are Nothing, while height, weight and the feature array are simply omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonPhysicalDetailsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Single objects rather than arrays, so at most one height element and one weight element
    ''' appear.
    ''' </summary>
    Private personHeightMeasureField As PersonHeightMeasureType
    
    Private personWeightMeasureField As PersonWeightMeasureType
    
    Private personEyeColorTextField As EyeColorTypeCodeTextType
    
    Private personHairColorTextField As HairColorTypeCodeTextType
    
    Private personSexTextField As GenderTypeCodeTextType
    
    Private personEthnicityField As PersonEthnicityType
    
    Private personRaceField As PersonRaceType
    
    Private personComplexionTextField As PersonComplexionTypeCodeTextType
    
    Private personPhysicalFeatureField() As PersonPhysicalFeatureType
    
    ''' <summary>
    ''' Not marked IsNullable, so Nothing here writes no PersonHeightMeasure element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property PersonHeightMeasure() As PersonHeightMeasureType
        Get
            Return Me.personHeightMeasureField
        End Get
        Set
            Me.personHeightMeasureField = value
            Me.RaisePropertyChanged("PersonHeightMeasure")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PersonWeightMeasure() As PersonWeightMeasureType
        Get
            Return Me.personWeightMeasureField
        End Get
        Set
            Me.personWeightMeasureField = value
            Me.RaisePropertyChanged("PersonWeightMeasure")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable true makes a Nothing value serialize as a PersonEyeColorText element with xsi:nil
    ''' set to true instead of leaving the element out. The same holds for each member from Order 3
    ''' through Order 7 below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property PersonEyeColorText() As EyeColorTypeCodeTextType
        Get
            Return Me.personEyeColorTextField
        End Get
        Set
            Me.personEyeColorTextField = value
            Me.RaisePropertyChanged("PersonEyeColorText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property PersonHairColorText() As HairColorTypeCodeTextType
        Get
            Return Me.personHairColorTextField
        End Get
        Set
            Me.personHairColorTextField = value
            Me.RaisePropertyChanged("PersonHairColorText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property PersonSexText() As GenderTypeCodeTextType
        Get
            Return Me.personSexTextField
        End Get
        Set
            Me.personSexTextField = value
            Me.RaisePropertyChanged("PersonSexText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property PersonEthnicity() As PersonEthnicityType
        Get
            Return Me.personEthnicityField
        End Get
        Set
            Me.personEthnicityField = value
            Me.RaisePropertyChanged("PersonEthnicity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property PersonRace() As PersonRaceType
        Get
            Return Me.personRaceField
        End Get
        Set
            Me.personRaceField = value
            Me.RaisePropertyChanged("PersonRace")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property PersonComplexionText() As PersonComplexionTypeCodeTextType
        Get
            Return Me.personComplexionTextField
        End Get
        Set
            Me.personComplexionTextField = value
            Me.RaisePropertyChanged("PersonComplexionText")
        End Set
    End Property
    
    ''' <summary>
    ''' The only repeating member in this class. Each item becomes its own PersonPhysicalFeature
    ''' element, written after all the single-valued ones at Order 8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PersonPhysicalFeature", Order:=8)>  _
    Public Property PersonPhysicalFeature() As PersonPhysicalFeatureType()
        Get
            Return Me.personPhysicalFeatureField
        End Get
        Set
            Me.personPhysicalFeatureField = value
            Me.RaisePropertyChanged("PersonPhysicalFeature")
        End Set
    End Property
    
    ''' <summary>
    ''' Fires for each of the nine properties above, with the name given exactly as the property's
    ''' name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Pairs two EthnicTypeCodeTextType values and is reached through
''' PersonPhysicalDetailsType.PersonEthnicity, which is itself written as a nil element when it is
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonEthnicityType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private partyReportedEthnicityTextField As EthnicTypeCodeTextType
    
    Private lawEnforcementObservedEthnicityTextField As EthnicTypeCodeTextType
    
    ''' <summary>
    ''' Both elements are nullable, so an instance with neither value set still serializes as two
    ''' xsi:nil children, in Order 0 then Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property PartyReportedEthnicityText() As EthnicTypeCodeTextType
        Get
            Return Me.partyReportedEthnicityTextField
        End Get
        Set
            Me.partyReportedEthnicityTextField = value
            Me.RaisePropertyChanged("PartyReportedEthnicityText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property LawEnforcementObservedEthnicityText() As EthnicTypeCodeTextType
        Get
            Return Me.lawEnforcementObservedEthnicityTextField
        End Get
        Set
            Me.lawEnforcementObservedEthnicityTextField = value
            Me.RaisePropertyChanged("LawEnforcementObservedEthnicityText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Both setters in this class call this only after storing their field, so a listener that
    ''' reads the property back sees the new value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
