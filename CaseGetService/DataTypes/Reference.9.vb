
' Holds party and child records for XML exchange within one fixed namespace, as plain data classes
' with no validation or derived values. Each public property keeps its value in a private field;
' every assignment raises a PropertyChanged notification carrying that property's name, even when
' the new value equals the old one. The XmlSerializer writes each class's own elements in their
' Order values. Array properties are written as repeated sibling elements. The two nested
' anonymous identifier classes add a currentKnownIndicator XML attribute, and only the
' driver-licence one pairs it with a Specified switch. The two classes that derive directly from
' Object declare the change event and its raise helper themselves.
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class VictimType
    Inherits PartyNameAddressPhoneEmailType
    
    ''' <summary>
    ''' Each entry becomes its own PersonBirthDate element with no wrapper element. DataType "date"
    ''' writes only the calendar date, so any time of day in the Date values is dropped on output. A
    ''' null or empty array writes no element at all.
    ''' </summary>
    Private personBirthDateField() As Date
    
    ''' <summary>
    ''' Order 1 places this element after all the PersonBirthDate elements.
    ''' </summary>
    Private personSexTextField As GenderTypeCodeTextType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonBirthDate", DataType:="date", Order:=0)>  _
    Public Property PersonBirthDate() As Date()
        Get
            Return Me.personBirthDateField
        End Get
        Set
            ' Only the array reference is stored, so replacing an element inside the array later
            ' raises no notification. Assign a new array to get a notification.
            Me.personBirthDateField = value
            Me.RaisePropertyChanged("PersonBirthDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PersonSexText() As GenderTypeCodeTextType
        Get
            Return Me.personSexTextField
        End Get
        Set
            Me.personSexTextField = value
            Me.RaisePropertyChanged("PersonSexText")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PartyToTheActionType
    Inherits PartyNameAddressPhoneEmailType
    
    ''' <summary>
    ''' Order 0 puts RepresentedBy first among this class's own elements.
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
Partial Public Class BondSubjectType
    Inherits PartyDetailType
    
    ''' <summary>
    ''' BondSubjectType, WarrantSubjectType and CaseDefendantType all use this same identifier and
    ''' physical-details pair, at Orders 0 and 1.
    ''' </summary>
    Private personAssignedIDDetailsField As PersonAssignedIDDetailsType
    
    Private personPhysicalDetailsField As PersonPhysicalDetailsType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property PersonAssignedIDDetails() As PersonAssignedIDDetailsType
        Get
            Return Me.personAssignedIDDetailsField
        End Get
        Set
            ' A null value leaves the PersonAssignedIDDetails element out when the object is
            ' written.
            Me.personAssignedIDDetailsField = value
            Me.RaisePropertyChanged("PersonAssignedIDDetails")
        End Set
    End Property
    
    '''<remarks/>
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class ChildNonDelinquentType
    Inherits PartyDetailType
    
    ''' <summary>
    ''' The child-specific detail types are used here instead of the person ones used by the adult
    ''' subject classes.
    ''' </summary>
    Private childAssignedIDDetailsField As ChildAssignedIDDetailsType
    
    Private childPhysicalDetailsField As ChildPhysicalDetailsType
    
    ''' <summary>
    ''' Order 2 makes RepresentedBy the last of this class's three elements.
    ''' </summary>
    Private representedByField As RepresentedByType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ChildAssignedIDDetails() As ChildAssignedIDDetailsType
        Get
            Return Me.childAssignedIDDetailsField
        End Get
        Set
            Me.childAssignedIDDetailsField = value
            Me.RaisePropertyChanged("ChildAssignedIDDetails")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ChildPhysicalDetails() As ChildPhysicalDetailsType
        Get
            Return Me.childPhysicalDetailsField
        End Get
        Set
            Me.childPhysicalDetailsField = value
            Me.RaisePropertyChanged("ChildPhysicalDetails")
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class ChildAssignedIDDetailsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' PersonID is a single element, while the three arrays below each repeat their element once
    ''' per entry.
    ''' </summary>
    Private personIDField As PersonIDType
    
    ''' <summary>
    ''' The nested SSN type is used rather than the base SSN type so that each entry can carry the
    ''' currentKnownIndicator attribute.
    ''' </summary>
    Private personSSNIDField() As ChildAssignedIDDetailsTypePersonSSNID
    
    Private personDriverLicenseIDField() As ChildAssignedIDDetailsTypePersonDriverLicenseID
    
    Private personOtherIDField() As PersonOtherIDType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property PersonID() As PersonIDType
        Get
            Return Me.personIDField
        End Get
        Set
            Me.personIDField = value
            Me.RaisePropertyChanged("PersonID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonSSNID", Order:=1)>  _
    Public Property PersonSSNID() As ChildAssignedIDDetailsTypePersonSSNID()
        Get
            ' The live array is returned, not a copy, so callers that change its entries change
            ' this object without any notification.
            Return Me.personSSNIDField
        End Get
        Set
            Me.personSSNIDField = value
            Me.RaisePropertyChanged("PersonSSNID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonDriverLicenseID", Order:=2)>  _
    Public Property PersonDriverLicenseID() As ChildAssignedIDDetailsTypePersonDriverLicenseID()
        Get
            Return Me.personDriverLicenseIDField
        End Get
        Set
            Me.personDriverLicenseIDField = value
            Me.RaisePropertyChanged("PersonDriverLicenseID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonOtherID", Order:=3)>  _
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
    ''' VB stores the subscribers of this event in the hidden field PropertyChangedEvent, which
    ''' RaisePropertyChanged reads.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied into a local first so that a handler removed on another thread
        ' between the check and the call cannot leave a null to invoke.
        Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers, the notification is silently skipped.
        If (Not (propertyChanged) Is Nothing) Then
            ' The sender is this instance, and the argument carries the property name exactly as
            ' the setter passed it, so the names must match the property names for bindings to
            ' react.
            propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", AnonymousType:=true)>  _
Partial Public Class ChildAssignedIDDetailsTypePersonSSNID
    Inherits PersonSSNIDType
    
    ''' <summary>
    ''' This attribute has no Specified companion, so the serializer always writes it, including
    ''' currentKnownIndicator="false" when it has never been set.
    ''' </summary>
    Private currentKnownIndicatorField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentKnownIndicator() As Boolean
        Get
            Return Me.currentKnownIndicatorField
        End Get
        Set
            Me.currentKnownIndicatorField = value
            ' Notification goes through the change-raising helper that this class reaches from its
            ' base type, under the lower-case property name.
            Me.RaisePropertyChanged("currentKnownIndicator")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", AnonymousType:=true)>  _
Partial Public Class ChildAssignedIDDetailsTypePersonDriverLicenseID
    Inherits PersonDriverLicenseIDType
    
    ''' <summary>
    ''' This value is written only while currentKnownIndicatorSpecified is True.
    ''' </summary>
    Private currentKnownIndicatorField As Boolean
    
    ''' <summary>
    ''' Reading XML that contains the attribute sets this flag to True. Setting
    ''' currentKnownIndicator in code does not set it, so callers must set both or the attribute is
    ''' omitted.
    ''' </summary>
    Private currentKnownIndicatorFieldSpecified As Boolean
    
    '''<remarks/>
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
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class ChildPhysicalDetailsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The three elements here are IsNullable, so a null field is written as an empty element
    ''' marked xsi:nil="true" rather than being left out.
    ''' </summary>
    Private personSexTextField As GenderTypeCodeTextType
    
    Private personEthnicityField As PersonEthnicityType
    
    Private personRaceField As PersonRaceType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property PersonSexText() As GenderTypeCodeTextType
        Get
            Return Me.personSexTextField
        End Get
        Set
            Me.personSexTextField = value
            ' Raising happens after the store, so handlers that read PersonSexText see the new
            ' value.
            Me.RaisePropertyChanged("PersonSexText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property PersonEthnicity() As PersonEthnicityType
        Get
            Return Me.personEthnicityField
        End Get
        Set
            Me.personEthnicityField = value
            Me.RaisePropertyChanged("PersonEthnicity")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property PersonRace() As PersonRaceType
        Get
            ' Like the other two elements, a Nothing value here still yields a nil-marked
            ' PersonRace element in the XML.
            Return Me.personRaceField
        End Get
        Set
            Me.personRaceField = value
            Me.RaisePropertyChanged("PersonRace")
        End Set
    End Property
    
    ''' <summary>
    ''' This event and the helper below are separate from those of ChildAssignedIDDetailsType. Each
    ''' Object-derived class here owns its own event.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The local copy guards against the subscriber list becoming empty between the null test
        ' and the invocation.
        Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseDefendantType
    Inherits PartyDetailType
    
    Private personAssignedIDDetailsField As PersonAssignedIDDetailsType
    
    Private personPhysicalDetailsField As PersonPhysicalDetailsType
    
    ''' <summary>
    ''' The array is written inside one CriminalAdditionalData wrapper element, with one Cautions
    ''' child per entry.
    ''' </summary>
    Private criminalAdditionalDataField() As CautionFlagCodeTextType
    
    Private representedByField As RepresentedByType
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Cautions", IsNullable:=false), _
     System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
    Public Property CriminalAdditionalData() As CautionFlagCodeTextType()
        Get
            Return Me.criminalAdditionalDataField
        End Get
        Set
            ' The array reference is stored as given. Resizing or editing it afterward bypasses
            ' the notification.
            Me.criminalAdditionalDataField = value
            Me.RaisePropertyChanged("CriminalAdditionalData")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property RepresentedBy() As RepresentedByType
        Get
            ' RepresentedBy sits at Order 3, after the caution list, matching the element order
            ' expected when the class is read back.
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
Partial Public Class WarrantSubjectType
    Inherits PartyDetailType
    
    ''' <summary>
    ''' Only the two detail elements are added here. Everything else comes from the PartyDetailType
    ''' base.
    ''' </summary>
    Private personAssignedIDDetailsField As PersonAssignedIDDetailsType
    
    Private personPhysicalDetailsField As PersonPhysicalDetailsType
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PersonPhysicalDetails() As PersonPhysicalDetailsType
        Get
            Return Me.personPhysicalDetailsField
        End Get
        Set
            ' The new reference replaces the old one, and the name passed to the notification must
            ' stay "PersonPhysicalDetails" so listeners keyed on the property name still match.
            Me.personPhysicalDetailsField = value
            Me.RaisePropertyChanged("PersonPhysicalDetails")
        End Set
    End Property
End Class
