' Defines data classes that XmlSerializer reads from and writes to court XML in one namespace.
' They cover a juvenile interim placement order, the placement it carries, the child it concerns,
' and that child's identifiers and physical description. Each class keeps one private field per
' property. Every setter stores the value first and then raises PropertyChanged with the
' property's name, so listeners always read the new value. Order values fix the sequence of child
' elements on write and the sequence expected on read. Attributes fall outside that sequence, and
' XmlIgnore'd boolean properties ending in Specified decide whether their paired value-type member
' is emitted. Option Strict Off allows late binding and implicit narrowing conversions inside this
' file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Holds a single ID string. If ID is Nothing, the instance is still written as its element, but
''' with no ID child inside it.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudicialAgencyORIIDType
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
            ' This string must match the property name exactly, because bindings and listeners
            ' compare against it. The event fires on every assignment, even when the new value
            ' equals the old one, since there is no equality check.
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared by each root class in this file. Derived classes raise it through the inherited
    ''' RaisePropertyChanged instead of declaring their own.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously on the setter's thread before the setter returns. With no
        ' handlers attached, RaiseEvent does nothing, so properties can be set before anyone
        ' subscribes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Adds a Placement element to an order event. XmlSerializer writes members of the base
''' OrderEventType first, so Placement follows whatever the base emits. The Order numbering here
''' counts only within this class.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenileInterimPlacementOrderType
    Inherits OrderEventType
    
    Private placementField As JuvenilePlacementType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Placement() As JuvenilePlacementType
        Get
            Return Me.placementField
        End Get
        Set
            Me.placementField = value
            ' Resolves to the RaisePropertyChanged inherited from OrderEventType. This class
            ' declares no event of its own, so listeners attach through the base type's event.
            Me.RaisePropertyChanged("Placement")
        End Set
    End Property
End Class

''' <summary>
''' The placement record. Eight child elements are written in Order 0 through 7, followed by
''' placementKey, which is an XML attribute and not part of that sequence. Reference-typed members
''' that are Nothing are omitted from the output.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenilePlacementType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private placementSubjectField As JuvenilePlacementTypePlacementSubject
    
    Private placementTypeTextField As PlacementTypeCodeTextType
    
    ''' <summary>
    ''' Date is a value type, so an unassigned start date holds Date.MinValue. It has no Specified
    ''' partner, which means it is always written, and an unset value goes out as the first day of
    ''' year 1 rather than being left out.
    ''' </summary>
    Private placementStartDateField As Date
    
    Private placementEndDateField As Date
    
    ''' <summary>
    ''' Backs PlacementEndDateSpecified, which starts False. Until something sets it True, the end
    ''' date is never written, whatever PlacementEndDate holds.
    ''' </summary>
    Private placementEndDateFieldSpecified As Boolean
    
    Private stayOfPlacementField As JuvenilePlacementTypeStayOfPlacement
    
    Private placementStatusField As StatusType
    
    Private placementLocationField As JuvenilePlacementTypePlacementLocation
    
    Private placementCommentField As String
    
    Private placementKeyField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property PlacementSubject() As JuvenilePlacementTypePlacementSubject
        Get
            Return Me.placementSubjectField
        End Get
        Set
            Me.placementSubjectField = value
            Me.RaisePropertyChanged("PlacementSubject")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PlacementTypeText() As PlacementTypeCodeTextType
        Get
            Return Me.placementTypeTextField
        End Get
        Set
            Me.placementTypeTextField = value
            Me.RaisePropertyChanged("PlacementTypeText")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes only the calendar part in yyyy-MM-dd form. A value carrying a time of
    ''' 14:30 is written as its date alone and reads back as midnight of that same day.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property PlacementStartDate() As Date
        Get
            Return Me.placementStartDateField
        End Get
        Set
            Me.placementStartDateField = value
            Me.RaisePropertyChanged("PlacementStartDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when PlacementEndDateSpecified is True. Assigning a date here does not set that
    ''' flag, so callers must set both or the end date is silently dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=3)>  _
    Public Property PlacementEndDate() As Date
        Get
            Return Me.placementEndDateField
        End Get
        Set
            Me.placementEndDateField = value
            Me.RaisePropertyChanged("PlacementEndDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with PlacementEndDate
    ''' by the name suffix Specified, so renaming either property breaks the pairing. On read, the
    ''' serializer sets it True when a PlacementEndDate element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PlacementEndDateSpecified() As Boolean
        Get
            Return Me.placementEndDateFieldSpecified
        End Get
        Set
            Me.placementEndDateFieldSpecified = value
            Me.RaisePropertyChanged("PlacementEndDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here omits the StayOfPlacement element. Any instance set here is written as a nested
    ''' element in position 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property StayOfPlacement() As JuvenilePlacementTypeStayOfPlacement
        Get
            Return Me.stayOfPlacementField
        End Get
        Set
            Me.stayOfPlacementField = value
            Me.RaisePropertyChanged("StayOfPlacement")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property PlacementStatus() As StatusType
        Get
            Return Me.placementStatusField
        End Get
        Set
            Me.placementStatusField = value
            Me.RaisePropertyChanged("PlacementStatus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property PlacementLocation() As JuvenilePlacementTypePlacementLocation
        Get
            Return Me.placementLocationField
        End Get
        Set
            Me.placementLocationField = value
            Me.RaisePropertyChanged("PlacementLocation")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing comment is omitted. An empty string is written as an empty PlacementComment
    ''' element, so the two read back differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property PlacementComment() As String
        Get
            Return Me.placementCommentField
        End Get
        Set
            Me.placementCommentField = value
            Me.RaisePropertyChanged("PlacementComment")
        End Set
    End Property
    
    ''' <summary>
    ''' Mapped to an XML attribute named placementKey on the placement element, so its position does
    ''' not depend on Order. It is held as a String despite the positiveInteger data type, so
    ''' callers supply the digits as text. When it is Nothing, no attribute is written.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property placementKey() As String
        Get
            Return Me.placementKeyField
        End Get
        Set
            Me.placementKeyField = value
            Me.RaisePropertyChanged("placementKey")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' An anonymous type, matching an inline schema type rather than a named one. It holds exactly one
''' subject, which is one of three alternative elements.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenilePlacementTypePlacementSubject
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Typed Object because it may hold any one of the three types listed on Item. Code reading it
    ''' has to test the runtime type to know which kind of child it got.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' All three mappings share Order 0 because they are alternatives for one slot. On write, the
    ''' runtime type of Item picks the element name; for example, a ChildDelinquentType instance is
    ''' written as ChildDelinquent. On read, the element name picks the type to create. A value of
    ''' any other type makes Serialize throw InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ChildReference", GetType(JuvenilePlacementTypePlacementSubjectChildReference), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ChildNonDelinquent", GetType(ChildNonDelinquentType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ChildDelinquent", GetType(ChildDelinquentType), Order:=0)>  _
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

''' <summary>
''' Extends PartyDetailType with identifiers, physical details, cautions and representation. The
''' base members are written before these four.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ChildDelinquentType
    Inherits PartyDetailType
    
    Private personAssignedIDDetailsField As PersonAssignedIDDetailsType
    
    Private personPhysicalDetailsField As PersonPhysicalDetailsType
    
    ''' <summary>
    ''' Carried as an array, not a list. Adding a caution means assigning a new, larger array
    ''' through the property, and only that assignment raises PropertyChanged.
    ''' </summary>
    Private delinquencyAdditionalDataField() As CautionFlagCodeTextType
    
    Private representedByField As RepresentedByType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property PersonAssignedIDDetails() As PersonAssignedIDDetailsType
        Get
            Return Me.personAssignedIDDetailsField
        End Get
        Set
            Me.personAssignedIDDetailsField = value
            Me.RaisePropertyChanged("PersonAssignedIDDetails")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PersonPhysicalDetails() As PersonPhysicalDetailsType
        Get
            Return Me.personPhysicalDetailsField
        End Get
        Set
            Me.personPhysicalDetailsField = value
            Me.RaisePropertyChanged("PersonPhysicalDetails")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray wraps the entries in a DelinquencyAdditionalData element, with one Cautions child
    ''' per entry. IsNullable False means Nothing entries inside the array are not written as nil
    ''' elements. This differs from the flat repeated elements used in PersonAssignedIDDetailsType.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Cautions", IsNullable:=False)>  _
    Public Property DelinquencyAdditionalData() As CautionFlagCodeTextType()
        Get
            Return Me.delinquencyAdditionalDataField
        End Get
        Set
            Me.delinquencyAdditionalDataField = value
            Me.RaisePropertyChanged("DelinquencyAdditionalData")
        End Set
    End Property
    
    ''' <summary>
    ''' RaisePropertyChanged and the PropertyChanged event come from PartyDetailType. This class
    ''' adds no event of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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

''' <summary>
''' Groups a person's identifiers into six arrays. Each array is written as a run of repeated
''' sibling elements with no wrapper. Order places all PersonID entries before all PersonSSNID
''' entries, and so on through PersonOtherID. A Nothing or empty array writes no elements for that
''' kind.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonAssignedIDDetailsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private personIDField() As PersonIDType
    
    Private personSSNIDField() As PersonAssignedIDDetailsTypePersonSSNID
    
    Private personDriverLicenseIDField() As PersonAssignedIDDetailsTypePersonDriverLicenseID
    
    Private personFBIIDField() As PersonAssignedIDDetailsTypePersonFBIID
    
    Private personStateIDField() As PersonAssignedIDDetailsTypePersonStateID
    
    Private personOtherIDField() As PersonOtherIDType
    
    ''' <summary>
    ''' XmlElement on an array means each entry becomes its own PersonID element directly inside the
    ''' parent. Two entries produce two adjacent PersonID elements. On read, consecutive PersonID
    ''' elements are gathered back into one array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PersonID", Order:=0)>  _
    Public Property PersonID() As PersonIDType()
        Get
            Return Me.personIDField
        End Get
        Set
            Me.personIDField = value
            Me.RaisePropertyChanged("PersonID")
        End Set
    End Property
    
    ''' <summary>
    ''' Entries are the anonymous subtype that carries currentKnownIndicator, not plain
    ''' PersonSSNIDType. A plain base instance placed in this array is not one of the mapped types.
    ''' </summary>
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Adds a currentKnownIndicator attribute to the inherited ID element content. There is no
''' Specified partner, so the attribute is always written, and an unset value goes out as false.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonAssignedIDDetailsTypePersonSSNID
    Inherits PersonSSNIDType
    
    Private currentKnownIndicatorField As Boolean
    
    ''' <summary>
    ''' A Boolean attribute without a Specified flag, so it cannot be distinguished as absent. A
    ''' missing attribute and an explicit false both read back as False.
    ''' </summary>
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
''' The base SSN identifier, holding one ID string. Subtypes add attributes but reuse this ID
''' element and the event machinery below.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonSSNIDType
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
''' Unlike the SSN, FBI and state subtypes, this one pairs its indicator with a Specified flag. The
''' attribute is therefore omitted unless that flag is True.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonAssignedIDDetailsTypePersonDriverLicenseID
    Inherits PersonDriverLicenseIDType
    
    Private currentKnownIndicatorField As Boolean
    
    ''' <summary>
    ''' Starts False, so a freshly built driver licence entry writes no currentKnownIndicator
    ''' attribute, even after currentKnownIndicator is set to True, until this flag is also set.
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
    ''' Paired with currentKnownIndicator by the Specified name suffix and kept out of the XML by
    ''' XmlIgnore. On read, it becomes True only when the attribute is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property currentKnownIndicatorSpecified() As Boolean
        Get
            Return Me.currentKnownIndicatorFieldSpecified
        End Get
        Set
            Me.currentKnownIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("currentKnownIndicatorSpecified")
        End Set
    End Property
End Class

''' <summary>
''' Same shape as the SSN subtype. The indicator attribute is always written because it has no
''' Specified partner.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonAssignedIDDetailsTypePersonFBIID
    Inherits PersonFBIIDType
    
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
''' The base FBI identifier, holding one ID string. Nothing in the shown code checks the format of
''' the ID.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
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
''' State identifier subtype. Like the SSN and FBI versions, its indicator attribute is always
''' written, as false when unset.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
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
''' Physical description of a person, written in Order 0 through 8. Height and weight are dropped
''' when Nothing, while the six coded text members from Order 2 to 7 are nillable and always produce
''' an element.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonPhysicalDetailsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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
    ''' Not nillable, so a Nothing height is omitted entirely instead of being written as a nil
    ''' element.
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
    ''' IsNullable True writes a Nothing value as an element marked xsi:nil="true" instead of
    ''' leaving it out. A nil element reads back as Nothing. The same holds for the five coded
    ''' members that follow.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)>  _
    Public Property PersonEyeColorText() As EyeColorTypeCodeTextType
        Get
            Return Me.personEyeColorTextField
        End Get
        Set
            Me.personEyeColorTextField = value
            Me.RaisePropertyChanged("PersonEyeColorText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)>  _
    Public Property PersonHairColorText() As HairColorTypeCodeTextType
        Get
            Return Me.personHairColorTextField
        End Get
        Set
            Me.personHairColorTextField = value
            Me.RaisePropertyChanged("PersonHairColorText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)>  _
    Public Property PersonSexText() As GenderTypeCodeTextType
        Get
            Return Me.personSexTextField
        End Get
        Set
            Me.personSexTextField = value
            Me.RaisePropertyChanged("PersonSexText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=5)>  _
    Public Property PersonEthnicity() As PersonEthnicityType
        Get
            Return Me.personEthnicityField
        End Get
        Set
            Me.personEthnicityField = value
            Me.RaisePropertyChanged("PersonEthnicity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=6)>  _
    Public Property PersonRace() As PersonRaceType
        Get
            Return Me.personRaceField
        End Get
        Set
            Me.personRaceField = value
            Me.RaisePropertyChanged("PersonRace")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=7)>  _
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
    ''' Flat repeated PersonPhysicalFeature elements with no wrapper, placed last. A Nothing or
    ''' empty array writes no feature elements.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds two ethnicity codes, one reported by the party and one observed by law enforcement. Both
''' are nillable, so each element appears in the output even when its value is Nothing.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonEthnicityType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private partyReportedEthnicityTextField As EthnicTypeCodeTextType
    
    Private lawEnforcementObservedEthnicityTextField As EthnicTypeCodeTextType
    
    ''' <summary>
    ''' Uses the same EthnicTypeCodeTextType as the observed value. The element name alone tells the
    ''' two sources apart in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>  _
    Public Property PartyReportedEthnicityText() As EthnicTypeCodeTextType
        Get
            Return Me.partyReportedEthnicityTextField
        End Get
        Set
            Me.partyReportedEthnicityTextField = value
            Me.RaisePropertyChanged("PartyReportedEthnicityText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)>  _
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
