' Defines the data classes for a court case message: a person's race entries, coded text values
' for complexion and caution flags, attorney representation, and telephone and bar-number details.
' Each class keeps its data in private fields behind properties. Each setter stores the value and
' then raises PropertyChanged through a protected helper, so listeners learn of every assignment.
' Attributes on the properties tell XmlSerializer which members become child elements, which
' become XML attributes, and in what element order. Attorney data appears either as a full record,
' which inherits name, address, phone and bar number from the shared attorney class, or as a short
' reference. In both forms the Boolean indicator attributes travel only when their paired
' Specified flag is True.
Option Strict On
Option Explicit On



''' <summary>
''' Holds two separate lists of race entries for one person, one per reporting source. Either list
''' may be Nothing, empty or hold several entries, and nothing here ties the two together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonRaceType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The setter stores the caller's array itself, not a copy, so changing an element of that
    ''' array afterwards alters this object's data without raising PropertyChanged.
    ''' </summary>
    Private partyReportedRaceTextField() As RaceTypeCodeTextType
    
    ''' <summary>
    ''' With IsNullable set on both arrays, a Nothing entry inside an array is written as an empty
    ''' element marked xsi:nil rather than skipped, so the entry count survives a round trip; a
    ''' Nothing array writes no elements at all.
    ''' </summary>
    Private lawEnforcementObservedRaceTextField() As RaceTypeCodeTextType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PartyReportedRaceText", IsNullable:=true, Order:=0)>  _
    Public Property PartyReportedRaceText() As RaceTypeCodeTextType()
        Get
            Return Me.partyReportedRaceTextField
        End Get
        Set
            Me.partyReportedRaceTextField = value
            ' The event fires after the field is updated, so a handler reading the property sees
            ' the new array; it fires on every assignment, even when the same array is assigned
            ' again.
            Me.RaisePropertyChanged("PartyReportedRaceText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("LawEnforcementObservedRaceText", IsNullable:=true, Order:=1)>  _
    Public Property LawEnforcementObservedRaceText() As RaceTypeCodeTextType()
        Get
            Return Me.lawEnforcementObservedRaceTextField
        End Get
        Set
            Me.lawEnforcementObservedRaceTextField = value
            Me.RaisePropertyChanged("LawEnforcementObservedRaceText")
        End Set
    End Property
    
    ''' <summary>
    ''' VB backs this event with a hidden field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means a listener that unsubscribes on another
        ' thread between the check and the call cannot leave a Nothing to invoke.
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and the change passes without notice.
        If (Not (propertyChangedHandler) Is Nothing) Then
            ' Calls every subscribed handler in turn with this object as sender; the name passed
            ' must match the property name exactly, including case, since listeners compare on it.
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
Public Class PersonComplexionTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The code property is written as an XML attribute and Value as the element's text content, so
    ''' one instance becomes a single element. A Nothing code omits the attribute, and a Nothing
    ''' Value leaves the element with no text.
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
            ' The event name is the lowercase property name "code", so listeners must match that
            ' case exactly.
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
            ' Raised after the text is stored; the event carries only the name, so handlers read
            ' the new text back from Value.
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same snapshot-then-invoke pattern as the other classes; this class has its own event and
        ' does not share one with any other type.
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
Public Class CautionFlagCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Has the same shape as the complexion class: an attribute code plus text content. The two
    ''' classes share no base type, so a change made to one does not carry over to the other.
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
            ' Fires on every assignment, including one that stores the same text again.
            Me.RaisePropertyChanged("Value")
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
Public Class RepresentedByType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds a mixed list whose entries may be RepresentedByTypeAttorney,
    ''' RepresentedByTypeAttorneyReference or Boolean. The serializer picks each entry's element
    ''' name from its runtime type and, on reading, maps each element name back to that type.
    ''' </summary>
    Private itemsField() As Object
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Attorney", GetType(RepresentedByTypeAttorney), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("AttorneyReference", GetType(RepresentedByTypeAttorneyReference), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ProSeIndicator", GetType(Boolean), Order:=0)>  _
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set
            ' All three mappings share Order 0, so they form one choice group written in array
            ' order. For example, an array holding an attorney and then True yields an Attorney
            ' element followed by a ProSeIndicator element containing true. An entry of any other
            ' type has no element name, and the serializer rejects it.
            Me.itemsField = value
            Me.RaisePropertyChanged("Items")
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class RepresentedByTypeAttorney
    Inherits AttorneyType
    
    ''' <summary>
    ''' Each Boolean indicator is paired with a Specified flag. XmlSerializer writes the attribute
    ''' only when the flag is True and sets the flag when it reads the attribute, because a plain
    ''' Boolean cannot tell False from absent.
    ''' </summary>
    Private leadAttorneyIndicatorField As Boolean
    
    ''' <summary>
    ''' Setting leadAttorneyIndicator alone leaves this flag False, so the attribute stays out of
    ''' the XML until a caller also sets leadAttorneyIndicatorSpecified to True.
    ''' </summary>
    Private leadAttorneyIndicatorFieldSpecified As Boolean
    
    Private publicDefenderIndicatorField As Boolean
    
    Private publicDefenderIndicatorFieldSpecified As Boolean
    
    Private courtAppointedIndicatorField As Boolean
    
    Private courtAppointedIndicatorFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property leadAttorneyIndicator() As Boolean
        Get
            Return Me.leadAttorneyIndicatorField
        End Get
        Set
            Me.leadAttorneyIndicatorField = value
            ' RaisePropertyChanged and the PropertyChanged event come from AttorneyType, which
            ' this class inherits, so listeners on the base event also see these indicator
            ' changes.
            Me.RaisePropertyChanged("leadAttorneyIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property leadAttorneyIndicatorSpecified() As Boolean
        Get
            Return Me.leadAttorneyIndicatorFieldSpecified
        End Get
        Set
            Me.leadAttorneyIndicatorFieldSpecified = value
            ' Raises its own notification, separate from the indicator's, so a caller who sets
            ' both the value and its flag gets two events.
            Me.RaisePropertyChanged("leadAttorneyIndicatorSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property courtAppointedIndicator() As Boolean
        Get
            Return Me.courtAppointedIndicatorField
        End Get
        Set
            ' The three indicators are independent; nothing here stops lead, public defender and
            ' court-appointed from all being True at once.
            Me.courtAppointedIndicatorField = value
            Me.RaisePropertyChanged("courtAppointedIndicator")
        End Set
    End Property
    
    '''<remarks/>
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AttorneyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Name, address and telephone are arrays so a party can carry several of each. Entries become
    ''' repeated elements written in the Order shown: names, addresses, phones, email, then bar
    ''' number.
    ''' </summary>
    Private partyNameField() As PartyNameType
    
    Private partyAddressField() As PartyAddressType
    
    Private partyTelephoneNumberField() As TelephoneNumberType
    
    ''' <summary>
    ''' Marked anyURI for the serializer but stored as a plain String, so the setter itself accepts
    ''' any text.
    ''' </summary>
    Private partyEmailField As String
    
    Private attorneyBarNumberField As AttorneyBarNumberType
    
    ''' <summary>
    ''' Held as text although it is declared positiveInteger, so no numeric range or overflow
    ''' applies in this class; it is written as an XML attribute rather than an element.
    ''' </summary>
    Private partyKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PartyName", Order:=0)>  _
    Public Property PartyName() As PartyNameType()
        Get
            Return Me.partyNameField
        End Get
        Set
            Me.partyNameField = value
            Me.RaisePropertyChanged("PartyName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PartyAddress", Order:=1)>  _
    Public Property PartyAddress() As PartyAddressType()
        Get
            Return Me.partyAddressField
        End Get
        Set
            Me.partyAddressField = value
            Me.RaisePropertyChanged("PartyAddress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PartyTelephoneNumber", Order:=2)>  _
    Public Property PartyTelephoneNumber() As TelephoneNumberType()
        Get
            Return Me.partyTelephoneNumberField
        End Get
        Set
            Me.partyTelephoneNumberField = value
            Me.RaisePropertyChanged("PartyTelephoneNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI", Order:=3)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property AttorneyBarNumber() As AttorneyBarNumberType
        Get
            Return Me.attorneyBarNumberField
        End Get
        Set
            ' Only the reference is stored; later changes to the bar number object's ID raise
            ' PropertyChanged on that object, not here.
            Me.attorneyBarNumberField = value
            Me.RaisePropertyChanged("AttorneyBarNumber")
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
    ''' Protected so the derived RepresentedByTypeAttorney can raise this same event from its own
    ''' setters without declaring an event of its own.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class TelephoneNumberType
    Inherits TelephoneNumberBaseType
    
    ''' <summary>
    ''' Extends the base telephone parts with a full-number string. The serializer writes the base
    ''' class elements first and then TelephoneNumberFullID, even though both sequences start at
    ''' Order 0.
    ''' </summary>
    Private telephoneNumberFullIDField As String
    
    ''' <summary>
    ''' These two flags have no Specified companion, so both attributes are always written, as false
    ''' when never set.
    ''' </summary>
    Private currentTelephoneNumberIndicatorField As Boolean
    
    ''' <summary>
    ''' Nothing links the two flags, so a number may be marked current and invalid at the same time.
    ''' </summary>
    Private invalidTelephoneNumberIndicatorField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property TelephoneNumberFullID() As String
        Get
            Return Me.telephoneNumberFullIDField
        End Get
        Set
            Me.telephoneNumberFullIDField = value
            ' RaisePropertyChanged is inherited from TelephoneNumberBaseType, so this class raises
            ' the base class's PropertyChanged event.
            Me.RaisePropertyChanged("TelephoneNumberFullID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentTelephoneNumberIndicator() As Boolean
        Get
            Return Me.currentTelephoneNumberIndicatorField
        End Get
        Set
            Me.currentTelephoneNumberIndicatorField = value
            Me.RaisePropertyChanged("currentTelephoneNumberIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property invalidTelephoneNumberIndicator() As Boolean
        Get
            Return Me.invalidTelephoneNumberIndicatorField
        End Get
        Set
            Me.invalidTelephoneNumberIndicatorField = value
            Me.RaisePropertyChanged("invalidTelephoneNumberIndicator")
        End Set
    End Property
End Class

'''<remarks/>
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
    ''' XmlInclude on the class lets the serializer accept a TelephoneNumberType wherever this base
    ''' type is declared. It tags such an element with the derived type name so that it reads back
    ''' as the derived class.
    ''' </summary>
    Private telephoneInternationDirectDialIDField As String
    
    ''' <summary>
    ''' The numeric parts are strings marked positiveInteger, so the class keeps whatever text the
    ''' caller supplies. The subscriber part is nonNegativeInteger and so admits zero, while the
    ''' suffix carries no numeric type at all.
    ''' </summary>
    Private telephoneCountryCodeIDField As String
    
    Private telephoneAreaCodeIDField As String
    
    Private telephoneExchangeIDField As String
    
    Private telephoneSubscriberIDField As String
    
    Private telephoneSuffixIDField As String
    
    ''' <summary>
    ''' Written as an attribute of the telephone element rather than a child element; a Nothing
    ''' value omits it.
    ''' </summary>
    Private telephoneNumberUsageTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger", Order:=0)>  _
    Public Property TelephoneInternationDirectDialID() As String
        Get
            Return Me.telephoneInternationDirectDialIDField
        End Get
        Set
            Me.telephoneInternationDirectDialIDField = value
            Me.RaisePropertyChanged("TelephoneInternationDirectDialID")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Snapshot-then-invoke as elsewhere; derived TelephoneNumberType setters route through
        ' this method, so one event covers both the base and the derived properties.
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
Public Class AttorneyBarNumberType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Wraps the bar number in its own ID child element, so an AttorneyBarNumber element contains
    ''' an ID element rather than bare text. A Nothing ID leaves the wrapper element empty.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class RepresentedByTypeAttorneyReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Carries an attorney's bar number and party key without the name, address, phone and email
    ''' held by the full attorney record. It does not inherit AttorneyType, so it declares its own
    ''' event and helper.
    ''' </summary>
    Private attorneyBarNumberField As AttorneyBarNumberType
    
    ''' <summary>
    ''' Held as text under the positiveInteger type name, the same as the partyKey of AttorneyType,
    ''' and written as an attribute.
    ''' </summary>
    Private partyKeyField As String
    
    ''' <summary>
    ''' The three indicators follow the same Specified pairing as in RepresentedByTypeAttorney: each
    ''' attribute is written only when its Specified flag is True.
    ''' </summary>
    Private leadAttorneyIndicatorField As Boolean
    
    Private leadAttorneyIndicatorFieldSpecified As Boolean
    
    Private publicDefenderIndicatorField As Boolean
    
    Private publicDefenderIndicatorFieldSpecified As Boolean
    
    Private courtAppointedIndicatorField As Boolean
    
    Private courtAppointedIndicatorFieldSpecified As Boolean
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property leadAttorneyIndicatorSpecified() As Boolean
        Get
            Return Me.leadAttorneyIndicatorFieldSpecified
        End Get
        Set
            ' When reading XML that carries leadAttorneyIndicator, the serializer sets this flag
            ' True. Code that needs to know whether the attribute was present should check this
            ' flag, not the indicator.
            Me.leadAttorneyIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("leadAttorneyIndicatorSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property courtAppointedIndicatorSpecified() As Boolean
        Get
            Return Me.courtAppointedIndicatorFieldSpecified
        End Get
        Set
            Me.courtAppointedIndicatorFieldSpecified = value
            ' As with the other flags, clearing this to False drops courtAppointedIndicator from
            ' the output while keeping its stored value.
            Me.RaisePropertyChanged("courtAppointedIndicatorSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Snapshot the delegate before the Nothing check, so a listener removed concurrently
        ' cannot cause a call through Nothing.
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
