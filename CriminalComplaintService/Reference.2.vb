' Defines the XML data classes for a criminal complaint message and for the defendant ID, physical
' description and agency identifier parts nested inside it. XmlSerializer drives them. Each class
' maps its public properties to XML elements or attributes, the Order values fix the element
' sequence, and arrays become either repeated sibling elements or a wrapped list. Every property
' setter stores the value and then raises PropertyChanged through a RaisePropertyChanged helper,
' so bound views see edits; derived classes reuse their base's helper. Optional value-type
' attributes are paired with a Specified flag that decides whether the attribute is written at
' all.
Imports System.ComponentModel
Imports System.Xml.Serialization



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class DefendantTypePersonAssignedIDDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class holds one PersonID plus five ID lists. On a new instance every list is Nothing,
    ''' so callers must check before iterating. PersonID has no IsNullable setting, so a Nothing
    ''' value is simply left out of the output.
    ''' </summary>
    Private personIDField As PersonIDType
    
    ''' <summary>
    ''' Because the property uses XmlElementAttribute rather than XmlArrayAttribute, each array item
    ''' is written as its own PersonSSNID element directly under this element, with no wrapper. For
    ''' example, two items give two sibling PersonSSNID elements right after PersonID.
    ''' </summary>
    Private personSSNIDField() As DefendantTypePersonAssignedIDDetailsPersonSSNID
    
    ''' <summary>
    ''' Each item is written as a PersonDriverLicenseID element after the SSN elements. Each item
    ''' can carry the optional currentKnownIndicator attribute defined by its own class.
    ''' </summary>
    Private personDriverLicenseIDField() As DefendantTypePersonAssignedIDDetailsPersonDriverLicenseID
    
    Private personFBIIDField() As DefendantTypePersonAssignedIDDetailsPersonFBIID
    
    ''' <summary>
    ''' The flat-list pattern is the same as the other ID arrays; the State ID elements come at
    ''' Order 4, between the FBI and Other IDs.
    ''' </summary>
    Private personStateIDField() As DefendantTypePersonAssignedIDDetailsPersonStateID
    
    ''' <summary>
    ''' Unlike the other four lists, this one reuses the named PersonOtherIDType directly instead of
    ''' a class local to this parent, so the same item type can appear elsewhere in the schema.
    ''' </summary>
    Private personOtherIDField() As PersonOtherIDType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property PersonID() As PersonIDType
        Get
            Return Me.personIDField
        End Get
        Set
            Me.personIDField = value
            ' The event fires after the field is updated, so a handler that reads the property
            ' sees the new value. It fires even when the assigned value equals the old one.
            Me.RaisePropertyChanged("PersonID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonSSNID", Order:=1)>  _
    Public Property PersonSSNID() As DefendantTypePersonAssignedIDDetailsPersonSSNID()
        Get
            Return Me.personSSNIDField
        End Get
        Set
            ' Assigning replaces the whole array reference. Changing an item inside the existing
            ' array never passes through this setter and raises no notification.
            Me.personSSNIDField = value
            Me.RaisePropertyChanged("PersonSSNID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonDriverLicenseID", Order:=2)>  _
    Public Property PersonDriverLicenseID() As DefendantTypePersonAssignedIDDetailsPersonDriverLicenseID()
        Get
            Return Me.personDriverLicenseIDField
        End Get
        Set
            Me.personDriverLicenseIDField = value
            Me.RaisePropertyChanged("PersonDriverLicenseID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonFBIID", Order:=3)>  _
    Public Property PersonFBIID() As DefendantTypePersonAssignedIDDetailsPersonFBIID()
        Get
            Return Me.personFBIIDField
        End Get
        Set
            Me.personFBIIDField = value
            Me.RaisePropertyChanged("PersonFBIID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonStateID", Order:=4)>  _
    Public Property PersonStateID() As DefendantTypePersonAssignedIDDetailsPersonStateID()
        Get
            Return Me.personStateIDField
        End Get
        Set
            Me.personStateIDField = value
            Me.RaisePropertyChanged("PersonStateID")
        End Set
    End Property
    
    '''<remarks/>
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
    ''' VB creates a hidden PropertyChangedEvent delegate field for this event, and
    ''' RaisePropertyChanged reads that field directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The helper is Protected so that subclasses can raise notifications for their own properties.
    ''' It does nothing when no handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means that a handler removed on another thread
        ' between the check and the call cannot leave the invocation calling Nothing.
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            ' Handlers run synchronously, in subscription order, on the setter's thread. An
            ' exception thrown by a handler therefore propagates out of the property setter after
            ' the field has already changed.
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class DefendantTypePersonAssignedIDDetailsPersonSSNID
    Inherits PersonSSNIDType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class DefendantTypePersonAssignedIDDetailsPersonDriverLicenseID
    Inherits PersonDriverLicenseIDType
    
    ''' <summary>
    ''' This class adds an optional boolean XML attribute to the inherited driver-license ID
    ''' content. Because the type is anonymous, it exists only as the content of a
    ''' PersonDriverLicenseID element inside the assigned-ID details.
    ''' </summary>
    Private currentKnownIndicatorField As Boolean
    
    ''' <summary>
    ''' XmlSerializer finds this flag by naming convention, the member name plus Specified. The
    ''' currentKnownIndicator attribute is written only when the flag is True, and the flag is set
    ''' to True when that attribute is read from input. It starts False, so the attribute is omitted
    ''' until the flag is set.
    ''' </summary>
    Private currentKnownIndicatorFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentKnownIndicator() As Boolean
        Get
            Return Me.currentKnownIndicatorField
        End Get
        Set
            ' Setting the value does not touch currentKnownIndicatorSpecified. For example,
            ' setting this to True on its own still serializes with no attribute, so callers must
            ' set both.
            Me.currentKnownIndicatorField = value
            ' This calls the RaisePropertyChanged inherited from the base class chain, since this
            ' class declares no event of its own.
            Me.RaisePropertyChanged("currentKnownIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property currentKnownIndicatorSpecified() As Boolean
        Get
            ' XmlIgnoreAttribute keeps the flag itself out of the XML; it only controls whether
            ' the paired attribute is written. A False value here also hides a genuine False
            ' indicator, because the Boolean default cannot otherwise be told apart from absence.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class DefendantTypePersonAssignedIDDetailsPersonFBIID
    Inherits PersonFBIIDType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class DefendantTypePersonAssignedIDDetailsPersonStateID
    Inherits PersonStateIDType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class DefendantTypePersonPhysicalDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Members are written in Order 0 to 7. Once any member of a class sets Order, XmlSerializer
    ''' requires every serialized member of that class to set it too, so a new property added here
    ''' needs its own Order value.
    ''' </summary>
    Private personHeightMeasureField As PersonHeightMeasureType
    
    Private personWeightMeasureField As PersonWeightMeasureType
    
    ''' <summary>
    ''' Height and weight are omitted when Nothing. The code-text members from eye color through
    ''' race are marked IsNullable, so a Nothing value is written as an element flagged xsi:nil
    ''' instead of being left out.
    ''' </summary>
    Private personEyeColorTextField As EyeColorTypeCodeTextType
    
    Private personHairColorTextField As HairColorTypeCodeTextType
    
    Private personSexTextField As GenderTypeCodeTextType
    
    ''' <summary>
    ''' Ethnicity is wrapped in its own anonymous class, so the XML nests
    ''' LawEnforcementObservedEthnicityText inside a PersonEthnicity element rather than placing the
    ''' text directly here.
    ''' </summary>
    Private personEthnicityField As DefendantTypePersonPhysicalDetailsPersonEthnicity
    
    ''' <summary>
    ''' This array is written as one PersonRace wrapper element with one
    ''' LawEnforcementObservedRaceText child per item. For example, two items give a single
    ''' PersonRace containing two children. Because IsNullable is set on the array, a Nothing array
    ''' still emits PersonRace marked nil.
    ''' </summary>
    Private personRaceField() As RaceTypeCodeTextType
    
    ''' <summary>
    ''' This is a flat repeated list: each item becomes a PersonPhysicalFeature element after
    ''' PersonRace, with no wrapper, and a Nothing array writes nothing.
    ''' </summary>
    Private personPhysicalFeatureField() As PersonPhysicalFeatureType
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property PersonEyeColorText() As EyeColorTypeCodeTextType
        Get
            Return Me.personEyeColorTextField
        End Get
        Set
            Me.personEyeColorTextField = value
            ' Assigning Nothing here still raises the notification, and on output it yields a nil
            ' PersonEyeColorText element rather than dropping the element.
            Me.RaisePropertyChanged("PersonEyeColorText")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property PersonEthnicity() As DefendantTypePersonPhysicalDetailsPersonEthnicity
        Get
            Return Me.personEthnicityField
        End Get
        Set
            Me.personEthnicityField = value
            Me.RaisePropertyChanged("PersonEthnicity")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("LawEnforcementObservedRaceText"),  _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
    Public Property PersonRace() As RaceTypeCodeTextType()
        Get
            Return Me.personRaceField
        End Get
        Set
            ' Reassigning the array changes both the wrapper and its children on the next
            ' serialization. Editing items in place raises nothing at this level.
            Me.personRaceField = value
            Me.RaisePropertyChanged("PersonRace")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonPhysicalFeature", Order:=7)>  _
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
    
    ''' <summary>
    ''' These types inherit directly from Object and share no common base, so each class that
    ''' declares its own event also carries its own copy of this helper.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class DefendantTypePersonPhysicalDetailsPersonEthnicity
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The only member is nillable. A PersonEthnicity instance whose text is Nothing still writes a
    ''' nil LawEnforcementObservedEthnicityText inside PersonEthnicity. Setting the parent's
    ''' PersonEthnicity to Nothing instead writes PersonEthnicity itself as nil.
    ''' </summary>
    Private lawEnforcementObservedEthnicityTextField As EthnicTypeCodeTextType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property LawEnforcementObservedEthnicityText() As EthnicTypeCodeTextType
        Get
            Return Me.lawEnforcementObservedEthnicityTextField
        End Get
        Set
            Me.lawEnforcementObservedEthnicityTextField = value
            ' The notification is raised only on this small object, so subscribers to the parent
            ' physical-details object are not told when this text changes.
            Me.RaisePropertyChanged("LawEnforcementObservedEthnicityText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class OtherAgencyNumberType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This is a named type, not an anonymous one, so other schema types can refer to it. Its three
    ''' strings are written as ID, IDTypeText and IDTypeCodeText elements, in that order.
    ''' </summary>
    Private idField As String
    
    Private iDTypeTextField As String
    
    Private iDTypeCodeTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            ' None of these strings is marked IsNullable, so a Nothing value omits its element
            ' entirely. An empty string still writes an empty element.
            Me.idField = value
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CourtJurisdictionORIType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This is a single-ID wrapper. The three agency ORI classes and EFileIDType have the same
    ''' shape but are separate types, so a value cannot be assigned from one to another without
    ''' copying ID.
    ''' </summary>
    Private idField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            ' A Nothing ID omits the ID element, leaving an empty CourtJurisdictionORI-typed
            ' element on output if the wrapper object itself is present.
            Me.idField = value
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class ProsecutingAgencyORIType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The shape matches the other single-ID wrappers. This class is distinct only by its XML type
    ''' name.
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
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class SubmittingAgencyORIType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This type is used by CriminalComplaintDocument's SubmittingAgencyORI element. It is written
    ''' as that element with one ID child.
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
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class EFileIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This type backs CriminalComplaintDocument's EFileID element, the first element, Order 0, in
    ''' the complaint.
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
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class MessageDocumentType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This is the base for message documents and contributes XML attributes rather than elements.
    ''' Because CriminalComplaintDocument inherits from it, these attributes appear on the
    ''' complaint's root element next to its own child elements.
    ''' </summary>
    Private schemaVersionField As String
    
    ''' <summary>
    ''' Date is a value type that defaults to Date.MinValue, so whether it appears on output depends
    ''' only on messageProducedDateTimeSpecified.
    ''' </summary>
    Private messageProducedDateTimeField As Date
    
    ''' <summary>
    ''' The flag starts False, so set it to True together with messageProducedDateTime, or the
    ''' attribute is dropped. After XML is read, True means the attribute was present in the input.
    ''' </summary>
    Private messageProducedDateTimeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property schemaVersion() As String
        Get
            Return Me.schemaVersionField
        End Get
        Set
            ' A Nothing schemaVersion omits the attribute entirely. Attributes of reference type
            ' need no Specified flag, because Nothing already means absent.
            Me.schemaVersionField = value
            Me.RaisePropertyChanged("schemaVersion")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property messageProducedDateTime() As Date
        Get
            Return Me.messageProducedDateTimeField
        End Get
        Set
            ' Assigning a date does not set messageProducedDateTimeSpecified, so the two setters
            ' must both be called for the value to reach the XML.
            Me.messageProducedDateTimeField = value
            Me.RaisePropertyChanged("messageProducedDateTime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property messageProducedDateTimeSpecified() As Boolean
        Get
            Return Me.messageProducedDateTimeFieldSpecified
        End Get
        Set
            Me.messageProducedDateTimeFieldSpecified = value
            Me.RaisePropertyChanged("messageProducedDateTimeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' CriminalComplaintDocument's setters also call this Protected helper, so notifications from
    ''' both levels go through the single PropertyChanged event declared here.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CriminalComplaintDocument
    Inherits MessageDocumentType
    
    ''' <summary>
    ''' This type is anonymous, so it exists only as the content of its own element. Its children
    ''' follow in Order 0 to 5 after the inherited attributes, and Charge is its only repeated
    ''' element.
    ''' </summary>
    Private eFileIDField As EFileIDType
    
    Private submittingAgencyORIField As SubmittingAgencyORIType
    
    Private filingField As CriminalComplaintDocumentFiling
    
    Private defendantField As DefendantType
    
    ''' <summary>
    ''' Each charge becomes its own Charge element between Defendant and Prosecutor. A Nothing or
    ''' empty array writes no Charge elements.
    ''' </summary>
    Private chargeField() As ComplaintChargeType
    
    Private prosecutorField As CriminalComplaintDocumentProsecutor
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property EFileID() As EFileIDType
        Get
            Return Me.eFileIDField
        End Get
        Set
            Me.eFileIDField = value
            ' This calls the RaisePropertyChanged inherited from MessageDocumentType. The
            ' document's subscribers see only top-level reassignments, not edits inside nested
            ' objects, which raise on their own instances.
            Me.RaisePropertyChanged("EFileID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property SubmittingAgencyORI() As SubmittingAgencyORIType
        Get
            Return Me.submittingAgencyORIField
        End Get
        Set
            Me.submittingAgencyORIField = value
            Me.RaisePropertyChanged("SubmittingAgencyORI")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Filing() As CriminalComplaintDocumentFiling
        Get
            Return Me.filingField
        End Get
        Set
            Me.filingField = value
            Me.RaisePropertyChanged("Filing")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Defendant() As DefendantType
        Get
            Return Me.defendantField
        End Get
        Set
            Me.defendantField = value
            Me.RaisePropertyChanged("Defendant")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Charge", Order:=4)>  _
    Public Property Charge() As ComplaintChargeType()
        Get
            Return Me.chargeField
        End Get
        Set
            ' To add a charge, build a new, larger array and assign it here. The setter is the
            ' only path that raises a notification for the change.
            Me.chargeField = value
            Me.RaisePropertyChanged("Charge")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property Prosecutor() As CriminalComplaintDocumentProsecutor
        Get
            Return Me.prosecutorField
        End Get
        Set
            ' Prosecutor has Order 5, so it is written last, after every Charge element.
            Me.prosecutorField = value
            Me.RaisePropertyChanged("Prosecutor")
        End Set
    End Property
End Class
