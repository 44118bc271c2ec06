' Defines data classes for one charge record and the identifier and code-and-text values it holds,
' laid out for XmlSerializer in a single XML namespace. TabChargeChargeType is the aggregate: it
' holds one charge's identifiers, offense text, dates, times and codes, a repeated list of
' supplemental statutes, and references to further element types. Small wrapper classes carry
' either a single ID child element or a code attribute with text content. Every setter stores the
' new value first and then raises PropertyChanged with the property's name. Both code-side
' assignments and the serializer's property writes during reading therefore produce change
' notifications.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Wraps one ID string as a child element, so the serialized form is an element holding an ID child
''' rather than bare text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ControlNumberInType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for ID; it is Nothing until set, and a Nothing ID is left out of the output
    ''' because the element is not marked nullable.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' Order fixes element sequence, and XmlSerializer rejects a type where some serialized element
    ''' members use Order and others do not, so any new element member here needs an Order as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            ' Raised after the field is written, so a handler that reads ID sees the new value;
            ' there is no equality check, so assigning the same string again still raises the
            ' event.
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    ''' <summary>
    ''' RaiseEvent on this event does nothing when no handler is attached, so the setters need no
    ''' null check before raising.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can raise notifications for its own properties; the name passed
    ''' must match the property name exactly for binding listeners to refresh the right value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same single-ID-element shape as ControlNumberInType but a distinct type, so it has its own XML
''' type name and the two are not interchangeable in code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ArrestingAgencyORIType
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
            ' Reading XML goes through this setter, so deserializing raises PropertyChanged for ID
            ' just as a code-side assignment does.
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Pairs a code with its text in one element: code becomes an attribute and Value becomes the
''' element's text, so code set to A and Value set to B serialize as one element with attribute code
''' equal to A and text B.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SupplementalStatuteTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Written as an XML attribute, so it takes no Order; a Nothing code leaves the attribute off
    ''' the element.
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
    ''' XmlText maps this property to the element's character content; a type can have only one such
    ''' member.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
            ' Value raises its own notification separate from code, so setting both fires two
            ' events in the order of assignment.
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same attribute-plus-text layout as SupplementalStatuteTypeCodeTextType, kept as its own type so
''' the property that uses it serializes under a separate XML type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GeneralOffenseCodeTextTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Attribute-plus-text holder used by SeverityLevelText on both TabChargeChargeType and
''' TabChargeChargeTypeChargeStatuteSupplemental, so the main charge and each supplemental statute
''' share one severity format.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OffenseSeverityLevelTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Single ID element used by OffenseID on both the main charge and each supplemental statute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OffenseIDType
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
''' Single ID element that comes first in each charge when present, since ChargeSequenceID has Order
''' 0 in TabChargeChargeType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeSequenceIDType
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
''' Holds one charge; its 24 element members (Order 0 through 23) are written in exactly that
''' sequence. A value-type member that has a matching Specified property is written only when that
''' flag is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TabChargeChargeType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private chargeSequenceIDField As ChargeSequenceIDType
    
    Private offenseIDField As OffenseIDType
    
    Private offenseCiteField As String
    
    Private offenseDescriptionTextField As String
    
    ''' <summary>
    ''' Has no Specified companion, so OffenseDate is always written; if it is never set it holds
    ''' the DateTime default and serializes as 0001-01-01.
    ''' </summary>
    Private offenseDateField As System.DateTime
    
    Private offenseTimeField As System.DateTime
    
    ''' <summary>
    ''' False by default, so OffenseTime is omitted until a caller sets OffenseTimeSpecified to
    ''' True; assigning OffenseTime alone does not change this flag.
    ''' </summary>
    Private offenseTimeFieldSpecified As Boolean
    
    Private offenseDateEndField As System.DateTime
    
    Private offenseDateEndFieldSpecified As Boolean
    
    Private offenseTimeEndField As System.DateTime
    
    Private offenseTimeEndFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain Boolean with no Specified flag, so it is always serialized, as false when left
    ''' untouched.
    ''' </summary>
    Private offenseDatesOnOrAboutField As Boolean
    
    Private offenseTimesAtOrAboutField As Boolean
    
    ''' <summary>
    ''' Companion flag for OffenseTimesAtOrAbout; unlike OffenseDatesOnOrAbout, that element can be
    ''' left out of the output.
    ''' </summary>
    Private offenseTimesAtOrAboutFieldSpecified As Boolean
    
    Private offenseLocationTextField As String
    
    Private severityLevelTextField As OffenseSeverityLevelTypeCodeTextType
    
    Private generalOffenseCodeTextField As GeneralOffenseCodeTextTypeCodeTextType
    
    Private minnesotaOffenseCodeField As String
    
    ''' <summary>
    ''' Supplemental statutes for this charge; Nothing or an empty array writes no
    ''' ChargeStatuteSupplemental elements.
    ''' </summary>
    Private chargeStatuteSupplementalField() As TabChargeChargeTypeChargeStatuteSupplemental
    
    Private arrestField As TabChargeChargeTypeArrest
    
    Private reportField As TabChargeChargeTypeReport
    
    Private communityOfOffenseTextField As CommunityOfOffenseCodeTextType
    
    Private vehicleField As ComplaintVehicleType
    
    Private accidentDamageTextField As CitationAccidentTypeCodeTextType
    
    Private speedingField As SpeedingType
    
    Private animalsOverLimitCountField As String
    
    Private vehicleOverweightMeasureField As VehicleOverweightMeasureType
    
    Private bloodAlcoholConcentrationField As BloodAlcoholConcentrationType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ChargeSequenceID() As ChargeSequenceIDType
        Get
            Return Me.chargeSequenceIDField
        End Get
        Set
            Me.chargeSequenceIDField = value
            Me.RaisePropertyChanged("ChargeSequenceID")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' DataType date writes only the calendar part of the DateTime, in yyyy-MM-dd form, and any
    ''' time of day in the value is dropped, so the time belongs in OffenseTime.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
    Public Property OffenseDate() As Date
        Get
            Return Me.offenseDateField
        End Get
        Set
            Me.offenseDateField = value
            Me.RaisePropertyChanged("OffenseDate")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType time writes only the time-of-day portion and the XML carries no date for this
    ''' element, so a full moment needs OffenseDate as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=5)>  _
    Public Property OffenseTime() As Date
        Get
            Return Me.offenseTimeField
        End Get
        Set
            Me.offenseTimeField = value
            Me.RaisePropertyChanged("OffenseTime")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it by its name,
    ''' OffenseTime plus Specified, to decide whether to write OffenseTime, and sets it to True when
    ''' it reads an OffenseTime element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OffenseTimeSpecified() As Boolean
        Get
            Return Me.offenseTimeFieldSpecified
        End Get
        Set
            Me.offenseTimeFieldSpecified = value
            Me.RaisePropertyChanged("OffenseTimeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)>  _
    Public Property OffenseDateEnd() As Date
        Get
            Return Me.offenseDateEndField
        End Get
        Set
            Me.offenseDateEndField = value
            Me.RaisePropertyChanged("OffenseDateEnd")
        End Set
    End Property
    
    ''' <summary>
    ''' To emit an end date, set OffenseDateEnd and then OffenseDateEndSpecified to True; with the
    ''' flag False the date is skipped even if assigned, and each of the two assignments raises its
    ''' own PropertyChanged.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OffenseDateEndSpecified() As Boolean
        Get
            Return Me.offenseDateEndFieldSpecified
        End Get
        Set
            Me.offenseDateEndFieldSpecified = value
            Me.RaisePropertyChanged("OffenseDateEndSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=7)>  _
    Public Property OffenseTimeEnd() As Date
        Get
            Return Me.offenseTimeEndField
        End Get
        Set
            Me.offenseTimeEndField = value
            Me.RaisePropertyChanged("OffenseTimeEnd")
        End Set
    End Property
    
    ''' <summary>
    ''' The start and end time flags are independent, so an end time can be written without a start
    ''' time and the reverse.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OffenseTimeEndSpecified() As Boolean
        Get
            Return Me.offenseTimeEndFieldSpecified
        End Get
        Set
            Me.offenseTimeEndFieldSpecified = value
            Me.RaisePropertyChanged("OffenseTimeEndSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property OffenseDatesOnOrAbout() As Boolean
        Get
            Return Me.offenseDatesOnOrAboutField
        End Get
        Set
            Me.offenseDatesOnOrAboutField = value
            Me.RaisePropertyChanged("OffenseDatesOnOrAbout")
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when OffenseTimesAtOrAboutSpecified is True; a False value with the flag set
    ''' still produces an element containing false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property OffenseTimesAtOrAbout() As Boolean
        Get
            Return Me.offenseTimesAtOrAboutField
        End Get
        Set
            Me.offenseTimesAtOrAboutField = value
            Me.RaisePropertyChanged("OffenseTimesAtOrAbout")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OffenseTimesAtOrAboutSpecified() As Boolean
        Get
            Return Me.offenseTimesAtOrAboutFieldSpecified
        End Get
        Set
            Me.offenseTimesAtOrAboutFieldSpecified = value
            Me.RaisePropertyChanged("OffenseTimesAtOrAboutSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property OffenseLocationText() As String
        Get
            Return Me.offenseLocationTextField
        End Get
        Set
            Me.offenseLocationTextField = value
            Me.RaisePropertyChanged("OffenseLocationText")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable makes a Nothing value serialize as an empty element marked nil rather than
    ''' omitting it, so this element is always present at its position when the charge is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property SeverityLevelText() As OffenseSeverityLevelTypeCodeTextType
        Get
            Return Me.severityLevelTextField
        End Get
        Set
            Me.severityLevelTextField = value
            Me.RaisePropertyChanged("SeverityLevelText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property GeneralOffenseCodeText() As GeneralOffenseCodeTextTypeCodeTextType
        Get
            Return Me.generalOffenseCodeTextField
        End Get
        Set
            Me.generalOffenseCodeTextField = value
            Me.RaisePropertyChanged("GeneralOffenseCodeText")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string without IsNullable, so Nothing drops the element entirely, unlike the nullable
    ''' code-text members on either side of it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property MinnesotaOffenseCode() As String
        Get
            Return Me.minnesotaOffenseCodeField
        End Get
        Set
            Me.minnesotaOffenseCodeField = value
            Me.RaisePropertyChanged("MinnesotaOffenseCode")
        End Set
    End Property
    
    ''' <summary>
    ''' A named XmlElement on an array writes each item as a sibling element called
    ''' ChargeStatuteSupplemental with no wrapping list element, and reading collects those siblings
    ''' back into the array. Replacing the array raises PropertyChanged, but changing an item inside
    ''' it does not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ChargeStatuteSupplemental", Order:=14)>  _
    Public Property ChargeStatuteSupplemental() As TabChargeChargeTypeChargeStatuteSupplemental()
        Get
            Return Me.chargeStatuteSupplementalField
        End Get
        Set
            Me.chargeStatuteSupplementalField = value
            Me.RaisePropertyChanged("ChargeStatuteSupplemental")
        End Set
    End Property
    
    ''' <summary>
    ''' Object reference without IsNullable, so Nothing omits the element; the same holds for
    ''' Report, Vehicle, Speeding, VehicleOverweightMeasure and BloodAlcoholConcentration.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property Arrest() As TabChargeChargeTypeArrest
        Get
            Return Me.arrestField
        End Get
        Set
            Me.arrestField = value
            Me.RaisePropertyChanged("Arrest")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property Report() As TabChargeChargeTypeReport
        Get
            Return Me.reportField
        End Get
        Set
            Me.reportField = value
            Me.RaisePropertyChanged("Report")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property CommunityOfOffenseText() As CommunityOfOffenseCodeTextType
        Get
            Return Me.communityOfOffenseTextField
        End Get
        Set
            Me.communityOfOffenseTextField = value
            Me.RaisePropertyChanged("CommunityOfOffenseText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property Vehicle() As ComplaintVehicleType
        Get
            Return Me.vehicleField
        End Get
        Set
            Me.vehicleField = value
            Me.RaisePropertyChanged("Vehicle")
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable like SeverityLevelText, so Nothing still yields a nil element at position 19.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property AccidentDamageText() As CitationAccidentTypeCodeTextType
        Get
            Return Me.accidentDamageTextField
        End Get
        Set
            Me.accidentDamageTextField = value
            Me.RaisePropertyChanged("AccidentDamageText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property Speeding() As SpeedingType
        Get
            Return Me.speedingField
        End Get
        Set
            Me.speedingField = value
            Me.RaisePropertyChanged("Speeding")
        End Set
    End Property
    
    ''' <summary>
    ''' The schema type positiveInteger is held as a String, so the number keeps its exact text and
    ''' is never turned into a numeric type; callers must parse it before doing arithmetic.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger", Order:=21)>  _
    Public Property AnimalsOverLimitCount() As String
        Get
            Return Me.animalsOverLimitCountField
        End Get
        Set
            Me.animalsOverLimitCountField = value
            Me.RaisePropertyChanged("AnimalsOverLimitCount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property VehicleOverweightMeasure() As VehicleOverweightMeasureType
        Get
            Return Me.vehicleOverweightMeasureField
        End Get
        Set
            Me.vehicleOverweightMeasureField = value
            Me.RaisePropertyChanged("VehicleOverweightMeasure")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
    Public Property BloodAlcoholConcentration() As BloodAlcoholConcentrationType
        Get
            Return Me.bloodAlcoholConcentrationField
        End Get
        Set
            Me.bloodAlcoholConcentrationField = value
            Me.RaisePropertyChanged("BloodAlcoholConcentration")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this class passes a literal property name here, so renaming a property also
    ''' requires changing its literal, or listeners will watch the wrong name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AnonymousType means this type has no named XML type of its own; it appears only inline, as the
''' content of each ChargeStatuteSupplemental element inside TabChargeChargeType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TabChargeChargeTypeChargeStatuteSupplemental
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Statute kind as a code-and-text pair; it is nullable and has Order 0, so each item starts
    ''' with this element, marked nil when unset.
    ''' </summary>
    Private statuteTypeTextField As SupplementalStatuteTypeCodeTextType
    
    Private offenseIDField As OffenseIDType
    
    Private offenseCiteField As String
    
    Private offenseDescriptionTextField As String
    
    Private severityLevelTextField As OffenseSeverityLevelTypeCodeTextType
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property StatuteTypeText() As SupplementalStatuteTypeCodeTextType
        Get
            Return Me.statuteTypeTextField
        End Get
        Set
            Me.statuteTypeTextField = value
            Me.RaisePropertyChanged("StatuteTypeText")
        End Set
    End Property
    
    ''' <summary>
    ''' OffenseID, OffenseCite and OffenseDescriptionText at Orders 1 to 3 use the same types as the
    ''' main charge's members of those names, so values can be copied across one property at a time.
    ''' </summary>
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
    
    ''' <summary>
    ''' Last element of each item; because it is nullable, every item ends with a severity element,
    ''' marked nil when unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property SeverityLevelText() As OffenseSeverityLevelTypeCodeTextType
        Get
            Return Me.severityLevelTextField
        End Get
        Set
            Me.severityLevelTextField = value
            Me.RaisePropertyChanged("SeverityLevelText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Passing Me as sender lets one handler attached to several supplemental items tell which item
    ''' changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
