' Defines the XML-serializable data classes for a citation charge and the small types it nests: a
' charge identifier, an offense identifier, two code-plus-text pairs and a posted/observed speed
' pair. XmlSerializer maps each public property to an element or attribute, and the Order values
' fix the sequence of child elements on both write and read. Boolean and other value-type members
' are paired with XmlIgnore'd "Specified" flags, which decide whether the element is written and
' are set when it is read. Every setter stores the value and then raises PropertyChanged through
' each class's own RaisePropertyChanged, so bound views see each change.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetCitationChargeType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nested object for the first child element; left as Nothing, XmlSerializer omits the element
    ''' because IsNullable is not set on its property.
    ''' </summary>
    Private chargeSequenceIDField As ChargeSequenceIDType
    
    Private offenseIDField As OffenseIDType
    
    Private offenseCiteField As String
    
    Private offenseDescriptionTextField As String
    
    Private offenseOwnerTextField As String
    
    ''' <summary>
    ''' Value of a type that has a companion Specified flag, so whether the element appears is
    ''' decided by offenseTypeTextFieldSpecified rather than by this value.
    ''' </summary>
    Private offenseTypeTextField As CaseGetCitationChargeTypeOffenseTypeText
    
    ''' <summary>
    ''' Presence flag for OffenseTypeText; it starts False, so the element is left out of the output
    ''' until the flag is set True, whatever OffenseTypeText holds.
    ''' </summary>
    Private offenseTypeTextFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Boolean cannot be Nothing, so False here is indistinguishable from "not sent" without the
    ''' flag below.
    ''' </summary>
    Private thirdViolationIndicatorField As Boolean
    
    ''' <summary>
    ''' Presence flag for ThirdViolationIndicator; setting only the indicator to True writes nothing
    ''' unless this is also True.
    ''' </summary>
    Private thirdViolationIndicatorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Its property is marked IsNullable, so Nothing here is written as an empty element with
    ''' xsi:nil="true" instead of being omitted.
    ''' </summary>
    Private severityLevelTextField As OffenseSeverityLevelTypeCodeTextType
    
    Private generalOffenseCodeTextField As GeneralOffenseCodeTextTypeCodeTextType
    
    Private minnesotaOffenseCodeField As String
    
    Private chargeLegalDescriptionTextField As String
    
    ''' <summary>
    ''' Same indicator-plus-flag pairing as ThirdViolationIndicator: the next field must be True for
    ''' this value to be written.
    ''' </summary>
    Private predatoryOffenderRegistrationRequiredIndicatorField As Boolean
    
    Private predatoryOffenderRegistrationRequiredIndicatorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written only when targetedMisdemeanorIndicatorFieldSpecified is True; on read, a missing
    ''' element leaves this False and the flag False.
    ''' </summary>
    Private targetedMisdemeanorIndicatorField As Boolean
    
    Private targetedMisdemeanorIndicatorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds both speeds as one nested element; Nothing omits the whole Speeding element.
    ''' </summary>
    Private speedingField As SpeedingType
    
    ''' <summary>
    ''' Kept as String under an XML positiveInteger data type, so the text passes through as written
    ''' rather than being converted to a number.
    ''' </summary>
    Private animalsOverLimitCountField As String
    
    Private vehicleOverweightMeasureField As VehicleOverweightMeasureType
    
    Private bloodAlcoholConcentrationField As BloodAlcoholConcentrationType
    
    ''' <summary>
    ''' Backs an XML attribute on the charge element itself, not a child element, so it takes no
    ''' part in the Order sequence.
    ''' </summary>
    Private chargeKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ChargeSequenceID() As ChargeSequenceIDType
        Get
            Return Me.chargeSequenceIDField
        End Get
        Set
            ' The field is assigned before the event fires, so a handler that reads the property
            ' back sees the new value; the event fires even when the value is unchanged.
            Me.chargeSequenceIDField = value
            ' The name string must match the property name exactly, since listeners use it to know
            ' which property to refresh.
            Me.RaisePropertyChanged("ChargeSequenceID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property OffenseID() As OffenseIDType
        Get
            Return Me.offenseIDField
        End Get
        Set
            Me.offenseIDField = value
            Me.RaisePropertyChanged("OffenseID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property OffenseCite() As String
        Get
            Return Me.offenseCiteField
        End Get
        Set
            Me.offenseCiteField = value
            Me.RaisePropertyChanged("OffenseCite")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property OffenseDescriptionText() As String
        Get
            Return Me.offenseDescriptionTextField
        End Get
        Set
            Me.offenseDescriptionTextField = value
            Me.RaisePropertyChanged("OffenseDescriptionText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property OffenseOwnerText() As String
        Get
            Return Me.offenseOwnerTextField
        End Get
        Set
            Me.offenseOwnerTextField = value
            Me.RaisePropertyChanged("OffenseOwnerText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property OffenseTypeText() As CaseGetCitationChargeTypeOffenseTypeText
        Get
            Return Me.offenseTypeTextField
        End Get
        Set
            Me.offenseTypeTextField = value
            Me.RaisePropertyChanged("OffenseTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OffenseTypeTextSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself; XmlSerializer still reads it by its
            ' name pattern to decide whether OffenseTypeText is emitted.
            Return Me.offenseTypeTextFieldSpecified
        End Get
        Set
            ' On deserialization the serializer sets this True when an OffenseTypeText element is
            ' present, so callers can tell "absent" from the type's default value.
            Me.offenseTypeTextFieldSpecified = value
            Me.RaisePropertyChanged("OffenseTypeTextSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property ThirdViolationIndicator() As Boolean
        Get
            ' Element position 6 comes right after OffenseTypeText; Order values must stay unique
            ' and increasing in line with the schema, or reads of conforming documents fail to
            ' match elements.
            Return Me.thirdViolationIndicatorField
        End Get
        Set
            Me.thirdViolationIndicatorField = value
            Me.RaisePropertyChanged("ThirdViolationIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ThirdViolationIndicatorSpecified() As Boolean
        Get
            ' False by default, so a new instance writes no ThirdViolationIndicator element.
            Return Me.thirdViolationIndicatorFieldSpecified
        End Get
        Set
            Me.thirdViolationIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("ThirdViolationIndicatorSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property SeverityLevelText() As OffenseSeverityLevelTypeCodeTextType
        Get
            ' With IsNullable set, an incoming element carrying xsi:nil="true" reads back as
            ' Nothing here, while an absent element also leaves Nothing.
            Return Me.severityLevelTextField
        End Get
        Set
            Me.severityLevelTextField = value
            Me.RaisePropertyChanged("SeverityLevelText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property GeneralOffenseCodeText() As GeneralOffenseCodeTextTypeCodeTextType
        Get
            ' Same nil handling as SeverityLevelText; the object carries a code attribute and a
            ' text value.
            Return Me.generalOffenseCodeTextField
        End Get
        Set
            Me.generalOffenseCodeTextField = value
            Me.RaisePropertyChanged("GeneralOffenseCodeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property MinnesotaOffenseCode() As String
        Get
            Return Me.minnesotaOffenseCodeField
        End Get
        Set
            Me.minnesotaOffenseCodeField = value
            Me.RaisePropertyChanged("MinnesotaOffenseCode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property ChargeLegalDescriptionText() As String
        Get
            Return Me.chargeLegalDescriptionTextField
        End Get
        Set
            Me.chargeLegalDescriptionTextField = value
            Me.RaisePropertyChanged("ChargeLegalDescriptionText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property PredatoryOffenderRegistrationRequiredIndicator() As Boolean
        Get
            Return Me.predatoryOffenderRegistrationRequiredIndicatorField
        End Get
        Set
            Me.predatoryOffenderRegistrationRequiredIndicatorField = value
            Me.RaisePropertyChanged("PredatoryOffenderRegistrationRequiredIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PredatoryOffenderRegistrationRequiredIndicatorSpecified() As Boolean
        Get
            ' Must be True alongside the indicator for the element at Order 11 to be written.
            Return Me.predatoryOffenderRegistrationRequiredIndicatorFieldSpecified
        End Get
        Set
            Me.predatoryOffenderRegistrationRequiredIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("PredatoryOffenderRegistrationRequiredIndicatorSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property TargetedMisdemeanorIndicator() As Boolean
        Get
            Return Me.targetedMisdemeanorIndicatorField
        End Get
        Set
            Me.targetedMisdemeanorIndicatorField = value
            Me.RaisePropertyChanged("TargetedMisdemeanorIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TargetedMisdemeanorIndicatorSpecified() As Boolean
        Get
            ' Set by the serializer on read when the Order 12 element is present.
            Return Me.targetedMisdemeanorIndicatorFieldSpecified
        End Get
        Set
            Me.targetedMisdemeanorIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("TargetedMisdemeanorIndicatorSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property Speeding() As SpeedingType
        Get
            Return Me.speedingField
        End Get
        Set
            Me.speedingField = value
            Me.RaisePropertyChanged("Speeding")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger", Order:=14)>  _
    Public Property AnimalsOverLimitCount() As String
        Get
            ' No range check is made here; a value such as "0" or "-3" is stored as given.
            Return Me.animalsOverLimitCountField
        End Get
        Set
            Me.animalsOverLimitCountField = value
            Me.RaisePropertyChanged("AnimalsOverLimitCount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property VehicleOverweightMeasure() As VehicleOverweightMeasureType
        Get
            ' Reference-typed, so no Specified flag is needed: Nothing means the element is
            ' omitted.
            Return Me.vehicleOverweightMeasureField
        End Get
        Set
            Me.vehicleOverweightMeasureField = value
            Me.RaisePropertyChanged("VehicleOverweightMeasure")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property BloodAlcoholConcentration() As BloodAlcoholConcentrationType
        Get
            Return Me.bloodAlcoholConcentrationField
        End Get
        Set
            Me.bloodAlcoholConcentrationField = value
            Me.RaisePropertyChanged("BloodAlcoholConcentration")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property chargeKey() As String
        Get
            ' The lowercase property name is the attribute name in the XML, for example
            ' chargeKey="12" on the charge element.
            Return Me.chargeKeyField
        End Get
        Set
            Me.chargeKeyField = value
            Me.RaisePropertyChanged("chargeKey")
        End Set
    End Property
    
    ''' <summary>
    ''' VB keeps the delegate list for this event in a hidden field named PropertyChangedEvent,
    ''' which RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by every setter in the class; Protected so a partial or derived class can raise
    ''' notifications under its own property names.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate into a local first means a handler removed on another thread
        ' between the check and the call cannot cause a null invocation.
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and the notification is skipped silently.
        If (Not (propertyChangedHandler) Is Nothing) Then
            ' The sender is this instance and the argument carries only the property name, not the
            ' old or new value.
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
Partial Public Class ChargeSequenceIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The identifier is a child element inside ChargeSequenceID, so a value "5" serializes as
    ''' ChargeSequenceID containing an ID element with text 5.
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
    
    ''' <summary>
    ''' Each class declares its own event and raiser because none of them share a base class beyond
    ''' Object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            ' Listeners on a nested object are separate from those on the charge: changing ID here
            ' raises no event on the containing charge.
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
Partial Public Class OffenseIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same shape as ChargeSequenceIDType but a distinct type, so the two identifiers cannot be
    ''' assigned to each other's property.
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
Partial Public Class OffenseSeverityLevelTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as an XML attribute named code on the element that holds this object.
    ''' </summary>
    Private codeField As String
    
    ''' <summary>
    ''' Written as the element's text content through XmlText; with code "A" and value "abc", the
    ''' element reads code="A" with abc as its text.
    ''' </summary>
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
            ' The Value property and the setter's implicit value parameter share a name; VB
            ' resolves the bare name in the setter to the parameter, not the property.
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            ' Raised per property, so setting both code and Value sends two separate
            ' notifications.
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
Partial Public Class GeneralOffenseCodeTextTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same code-attribute and text layout as OffenseSeverityLevelTypeCodeTextType, kept as a
    ''' separate type so each maps to its own schema type.
    ''' </summary>
    Private codeField As String
    
    ''' <summary>
    ''' Element text content; Nothing writes no text, leaving only the code attribute if it is set.
    ''' </summary>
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
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            ' Sender is this code-and-text object, not the charge that contains it.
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
Partial Public Class SpeedingType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stored as text under the positiveInteger data type; written first because of Order 0.
    ''' </summary>
    Private postedSpeedMeasureField As String
    
    ''' <summary>
    ''' Nothing relates the two speeds: an observed 55 with a posted 65 is accepted as given, with
    ''' no comparison made.
    ''' </summary>
    Private observedSpeedMeasureField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger", Order:=0)>  _
    Public Property PostedSpeedMeasure() As String
        Get
            Return Me.postedSpeedMeasureField
        End Get
        Set
            Me.postedSpeedMeasureField = value
            Me.RaisePropertyChanged("PostedSpeedMeasure")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger", Order:=1)>  _
    Public Property ObservedSpeedMeasure() As String
        Get
            Return Me.observedSpeedMeasureField
        End Get
        Set
            Me.observedSpeedMeasureField = value
            ' Fires after the field is updated, like every other setter in these classes.
            Me.RaisePropertyChanged("ObservedSpeedMeasure")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            ' Notifications stay on this object; a charge holding it through Speeding is not told
            ' of the change.
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
