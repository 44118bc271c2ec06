' These classes are the XML data contract for a charge record read from or written to the court
' case service, and they are mapped for System.Xml.Serialization.XmlSerializer. CaseGetChargeType
' is the charge itself. It holds repeated CaseGetChargeTypeChargeStatuteSupplemental entries, and
' each of those can carry a SupplementalStatuteTypeCodeTextType that pairs a code attribute with
' text. Optional value-typed elements follow the serializer's paired "Specified" flag convention,
' so a caller must set the value and set its flag to True before the element is written. Every
' property setter stores the new value and then raises PropertyChanged with the property's own
' name, which lets bound views refresh.
Option Strict On
Option Explicit On



''' <summary>
''' A charge as one XML complex type, with child elements in the fixed sequence given by each
''' property's Order. Scalars live in private backing fields, and each property only reads or writes
''' its field and then notifies. The class holds no validation or cross-field rules, so, for
''' example, an end date earlier than a start date is accepted and serialized as given.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetChargeType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields are read and written only through the matching properties, so that every
    ''' change goes through RaisePropertyChanged.
    ''' </summary>
    Private chargeSequenceIDField As ChargeSequenceIDType
    
    Private chargeFiledDateField As Date
    
    ''' <summary>
    ''' Flag fields ending in "FieldSpecified" start as False. Until a caller sets the matching
    ''' Specified property to True, the paired value is left out of serialized output, even if the
    ''' value itself was assigned.
    ''' </summary>
    Private chargeFiledDateFieldSpecified As Boolean
    
    Private offenseIDField As OffenseIDType
    
    Private offenseCiteField As String
    
    Private offenseDescriptionTextField As String
    
    Private offenseDateField As Date
    
    Private offenseTimeField As Date
    
    Private offenseTimeFieldSpecified As Boolean
    
    Private offenseDateEndField As Date
    
    Private offenseDateEndFieldSpecified As Boolean
    
    Private offenseTimeEndField As Date
    
    Private offenseTimeEndFieldSpecified As Boolean
    
    ''' <summary>
    ''' This Boolean has no Specified partner, so it is always serialized. When it is unset it is
    ''' written as false rather than omitted.
    ''' </summary>
    Private offenseDatesOnOrAboutField As Boolean
    
    Private offenseTimesAtOrAboutField As Boolean
    
    Private offenseTimesAtOrAboutFieldSpecified As Boolean
    
    Private offenseLocationTextField As String
    
    Private offenseOwnerTextField As String
    
    Private offenseTypeTextField As CaseGetChargeTypeOffenseTypeText
    
    Private offenseTypeTextFieldSpecified As Boolean
    
    Private severityLevelTextField As OffenseSeverityLevelTypeCodeTextType
    
    Private generalOffenseCodeTextField As GeneralOffenseCodeTextTypeCodeTextType
    
    Private minnesotaOffenseCodeField As String
    
    Private chargeLegalDescriptionTextField As String
    
    Private predatoryOffenderRegistrationRequiredIndicatorField As Boolean
    
    Private predatoryOffenderRegistrationRequiredIndicatorFieldSpecified As Boolean
    
    Private targetedMisdemeanorIndicatorField As Boolean
    
    Private targetedMisdemeanorIndicatorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Array fields start as Nothing. A Nothing array and an empty array both produce no child
    ''' elements when written.
    ''' </summary>
    Private chargeStatuteSupplementalField() As CaseGetChargeTypeChargeStatuteSupplemental
    
    Private arrestField As CaseGetChargeTypeArrest
    
    Private reportField As CaseGetChargeTypeReport
    
    Private prosecutingAgencyORIField As ProsecutingAgencyORIType
    
    Private communityOfOffenseTextField As CommunityOfOffenseCodeTextType
    
    Private vehicleField As CaseGetVehicleType
    
    Private accidentDamageTextField As CitationAccidentTypeCodeTextType
    
    Private speedingField As SpeedingType
    
    ''' <summary>
    ''' This count is kept as text, so this class does no numeric parsing or range check on it.
    ''' </summary>
    Private animalsOverLimitCountField As String
    
    Private vehicleOverweightMeasureField As VehicleOverweightMeasureType
    
    Private bloodAlcoholConcentrationField As BloodAlcoholConcentrationType
    
    Private reportToDPSIndicatorField As Boolean
    
    Private reportToDPSIndicatorFieldSpecified As Boolean
    
    Private reportToDNRIndicatorField As Boolean
    
    Private reportToDNRIndicatorFieldSpecified As Boolean
    
    Private chargeSubjectReferenceField As ChargeSubjectReferenceType
    
    Private chargePleaField As PleaType
    
    Private chargeAmendedField As CaseGetChargeTypeChargeAmended
    
    Private trialDemandField() As CaseGetChargeTypeTrialDemand
    
    ''' <summary>
    ''' These two keys are serialized as XML attributes of the charge element, not as child
    ''' elements.
    ''' </summary>
    Private chargeKeyField As String
    
    Private chargeVersionKeyField As String
    
    ''' <summary>
    ''' The Order values 0 through 36 fix the element sequence on output and the sequence expected
    ''' on input. The serializer rejects a type where only some element members carry Order, so any
    ''' new element property here also needs an Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ChargeSequenceID() As ChargeSequenceIDType
        Get
            Return Me.chargeSequenceIDField
        End Get
        Set
            ' The field is assigned before the notification is raised, so handlers that read
            ' ChargeSequenceID inside PropertyChanged already see the new value. There is no
            ' equality check, so assigning the same value again still notifies.
            Me.chargeSequenceIDField = value
            Me.RaisePropertyChanged("ChargeSequenceID")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes only the calendar part of the Date. A value that also carries a time
    ''' of day, such as 14:30, loses that time in the XML, and it comes back at midnight when read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property ChargeFiledDate() As Date
        Get
            Return Me.chargeFiledDateField
        End Get
        Set
            Me.chargeFiledDateField = value
            Me.RaisePropertyChanged("ChargeFiledDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. The serializer uses it on write to decide
    ''' whether ChargeFiledDate is emitted, and it sets it to True on read when the element is
    ''' present. A ChargeFiledDate assigned while this stays False is therefore silently dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ChargeFiledDateSpecified() As Boolean
        Get
            Return Me.chargeFiledDateFieldSpecified
        End Get
        Set
            Me.chargeFiledDateFieldSpecified = value
            Me.RaisePropertyChanged("ChargeFiledDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property OffenseID() As OffenseIDType
        Get
            Return Me.offenseIDField
        End Get
        Set
            Me.offenseIDField = value
            Me.RaisePropertyChanged("OffenseID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property OffenseCite() As String
        Get
            Return Me.offenseCiteField
        End Get
        Set
            Me.offenseCiteField = value
            Me.RaisePropertyChanged("OffenseCite")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
    ''' OffenseDate has no Specified partner, so it is always written. If it is never assigned, the
    ''' default Date value is serialized as its date.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)>  _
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
    ''' DataType "time" writes only the time-of-day part of the Date. The date portion is not
    ''' carried in the XML, so a value read back does not keep any date a caller had set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=6)>  _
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
    ''' Set this to True together with OffenseTime. Otherwise the time element is omitted, and
    ''' OffenseDate then goes out without a time.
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
    
    ''' <summary>
    ''' OffenseDateEnd and OffenseTimeEnd each have their own flag. An end date can therefore be
    ''' written without an end time, or the other way round.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
    Public Property OffenseDateEnd() As Date
        Get
            Return Me.offenseDateEndField
        End Get
        Set
            Me.offenseDateEndField = value
            Me.RaisePropertyChanged("OffenseDateEnd")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=8)>  _
    Public Property OffenseTimeEnd() As Date
        Get
            Return Me.offenseTimeEndField
        End Get
        Set
            Me.offenseTimeEndField = value
            Me.RaisePropertyChanged("OffenseTimeEnd")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' This is always emitted, unlike OffenseTimesAtOrAbout below, which is written only when its
    ''' Specified flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property OffenseDatesOnOrAbout() As Boolean
        Get
            Return Me.offenseDatesOnOrAboutField
        End Get
        Set
            Me.offenseDatesOnOrAboutField = value
            Me.RaisePropertyChanged("OffenseDatesOnOrAbout")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property OffenseTimesAtOrAbout() As Boolean
        Get
            Return Me.offenseTimesAtOrAboutField
        End Get
        Set
            Me.offenseTimesAtOrAboutField = value
            Me.RaisePropertyChanged("OffenseTimesAtOrAbout")
        End Set
    End Property
    
    ''' <summary>
    ''' If this flag is left False, the element is omitted even when OffenseTimesAtOrAbout is True.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property OffenseLocationText() As String
        Get
            Return Me.offenseLocationTextField
        End Get
        Set
            Me.offenseLocationTextField = value
            Me.RaisePropertyChanged("OffenseLocationText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property OffenseOwnerText() As String
        Get
            Return Me.offenseOwnerTextField
        End Get
        Set
            Me.offenseOwnerTextField = value
            Me.RaisePropertyChanged("OffenseOwnerText")
        End Set
    End Property
    
    ''' <summary>
    ''' This member is controlled by OffenseTypeTextSpecified, as the value-typed members are. It is
    ''' written only when that flag is True, whatever value it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property OffenseTypeText() As CaseGetChargeTypeOffenseTypeText
        Get
            Return Me.offenseTypeTextField
        End Get
        Set
            Me.offenseTypeTextField = value
            Me.RaisePropertyChanged("OffenseTypeText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OffenseTypeTextSpecified() As Boolean
        Get
            Return Me.offenseTypeTextFieldSpecified
        End Get
        Set
            Me.offenseTypeTextFieldSpecified = value
            Me.RaisePropertyChanged("OffenseTypeTextSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true makes a Nothing value write an empty element marked xsi:nil="true" instead
    ''' of leaving the element out. Reading such an element gives Nothing back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property SeverityLevelText() As OffenseSeverityLevelTypeCodeTextType
        Get
            Return Me.severityLevelTextField
        End Get
        Set
            Me.severityLevelTextField = value
            Me.RaisePropertyChanged("SeverityLevelText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
    ''' Reference-typed members without IsNullable are simply omitted when Nothing, and they need no
    ''' Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property MinnesotaOffenseCode() As String
        Get
            Return Me.minnesotaOffenseCodeField
        End Get
        Set
            Me.minnesotaOffenseCodeField = value
            Me.RaisePropertyChanged("MinnesotaOffenseCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property ChargeLegalDescriptionText() As String
        Get
            Return Me.chargeLegalDescriptionTextField
        End Get
        Set
            Me.chargeLegalDescriptionTextField = value
            Me.RaisePropertyChanged("ChargeLegalDescriptionText")
        End Set
    End Property
    
    ''' <summary>
    ''' Both indicators below use the same value-plus-flag pair. A True value with its flag left
    ''' False is not written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property PredatoryOffenderRegistrationRequiredIndicator() As Boolean
        Get
            Return Me.predatoryOffenderRegistrationRequiredIndicatorField
        End Get
        Set
            Me.predatoryOffenderRegistrationRequiredIndicatorField = value
            Me.RaisePropertyChanged("PredatoryOffenderRegistrationRequiredIndicator")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PredatoryOffenderRegistrationRequiredIndicatorSpecified() As Boolean
        Get
            Return Me.predatoryOffenderRegistrationRequiredIndicatorFieldSpecified
        End Get
        Set
            Me.predatoryOffenderRegistrationRequiredIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("PredatoryOffenderRegistrationRequiredIndicatorSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property TargetedMisdemeanorIndicator() As Boolean
        Get
            Return Me.targetedMisdemeanorIndicatorField
        End Get
        Set
            Me.targetedMisdemeanorIndicatorField = value
            Me.RaisePropertyChanged("TargetedMisdemeanorIndicator")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TargetedMisdemeanorIndicatorSpecified() As Boolean
        Get
            Return Me.targetedMisdemeanorIndicatorFieldSpecified
        End Get
        Set
            Me.targetedMisdemeanorIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("TargetedMisdemeanorIndicatorSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The element name on an array property makes each item a separate ChargeStatuteSupplemental
    ''' element placed directly in the charge, with no wrapper element. On read, the serializer
    ''' builds the array from those repeated siblings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ChargeStatuteSupplemental", Order:=20)>  _
    Public Property ChargeStatuteSupplemental() As CaseGetChargeTypeChargeStatuteSupplemental()
        Get
            Return Me.chargeStatuteSupplementalField
        End Get
        Set
            ' Notification fires only when the whole array is replaced. Changing one item in
            ' place, or a property of an item, raises nothing on this charge, although each item
            ' raises its own PropertyChanged.
            Me.chargeStatuteSupplementalField = value
            Me.RaisePropertyChanged("ChargeStatuteSupplemental")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
    Public Property Arrest() As CaseGetChargeTypeArrest
        Get
            Return Me.arrestField
        End Get
        Set
            Me.arrestField = value
            Me.RaisePropertyChanged("Arrest")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property Report() As CaseGetChargeTypeReport
        Get
            Return Me.reportField
        End Get
        Set
            Me.reportField = value
            Me.RaisePropertyChanged("Report")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
    Public Property ProsecutingAgencyORI() As ProsecutingAgencyORIType
        Get
            Return Me.prosecutingAgencyORIField
        End Get
        Set
            Me.prosecutingAgencyORIField = value
            Me.RaisePropertyChanged("ProsecutingAgencyORI")
        End Set
    End Property
    
    ''' <summary>
    ''' These two IsNullable members write an explicit nil element when Nothing, unlike Vehicle and
    ''' Speeding between them, which are simply omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property CommunityOfOffenseText() As CommunityOfOffenseCodeTextType
        Get
            Return Me.communityOfOffenseTextField
        End Get
        Set
            Me.communityOfOffenseTextField = value
            Me.RaisePropertyChanged("CommunityOfOffenseText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
    Public Property Vehicle() As CaseGetVehicleType
        Get
            Return Me.vehicleField
        End Get
        Set
            Me.vehicleField = value
            Me.RaisePropertyChanged("Vehicle")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property AccidentDamageText() As CitationAccidentTypeCodeTextType
        Get
            Return Me.accidentDamageTextField
        End Get
        Set
            Me.accidentDamageTextField = value
            Me.RaisePropertyChanged("AccidentDamageText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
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
    ''' DataType "positiveInteger" maps the element to a string property, so the text is passed
    ''' through as is. Callers are responsible for supplying digits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger", Order:=28)>  _
    Public Property AnimalsOverLimitCount() As String
        Get
            Return Me.animalsOverLimitCountField
        End Get
        Set
            Me.animalsOverLimitCountField = value
            Me.RaisePropertyChanged("AnimalsOverLimitCount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
    Public Property VehicleOverweightMeasure() As VehicleOverweightMeasureType
        Get
            Return Me.vehicleOverweightMeasureField
        End Get
        Set
            Me.vehicleOverweightMeasureField = value
            Me.RaisePropertyChanged("VehicleOverweightMeasure")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
    Public Property BloodAlcoholConcentration() As BloodAlcoholConcentrationType
        Get
            Return Me.bloodAlcoholConcentrationField
        End Get
        Set
            Me.bloodAlcoholConcentrationField = value
            Me.RaisePropertyChanged("BloodAlcoholConcentration")
        End Set
    End Property
    
    ''' <summary>
    ''' The DPS and DNR indicators are independent value-plus-flag pairs. Each is written only when
    ''' its own Specified property is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
    Public Property ReportToDPSIndicator() As Boolean
        Get
            Return Me.reportToDPSIndicatorField
        End Get
        Set
            Me.reportToDPSIndicatorField = value
            Me.RaisePropertyChanged("ReportToDPSIndicator")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReportToDPSIndicatorSpecified() As Boolean
        Get
            Return Me.reportToDPSIndicatorFieldSpecified
        End Get
        Set
            Me.reportToDPSIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("ReportToDPSIndicatorSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
    Public Property ReportToDNRIndicator() As Boolean
        Get
            Return Me.reportToDNRIndicatorField
        End Get
        Set
            Me.reportToDNRIndicatorField = value
            Me.RaisePropertyChanged("ReportToDNRIndicator")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReportToDNRIndicatorSpecified() As Boolean
        Get
            Return Me.reportToDNRIndicatorFieldSpecified
        End Get
        Set
            Me.reportToDNRIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("ReportToDNRIndicatorSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
    Public Property ChargeSubjectReference() As ChargeSubjectReferenceType
        Get
            Return Me.chargeSubjectReferenceField
        End Get
        Set
            Me.chargeSubjectReferenceField = value
            Me.RaisePropertyChanged("ChargeSubjectReference")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
    Public Property ChargePlea() As PleaType
        Get
            Return Me.chargePleaField
        End Get
        Set
            Me.chargePleaField = value
            Me.RaisePropertyChanged("ChargePlea")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
    Public Property ChargeAmended() As CaseGetChargeTypeChargeAmended
        Get
            Return Me.chargeAmendedField
        End Get
        Set
            Me.chargeAmendedField = value
            Me.RaisePropertyChanged("ChargeAmended")
        End Set
    End Property
    
    ''' <summary>
    ''' This follows the same unwrapped repeated-element mapping as ChargeStatuteSupplemental,
    ''' producing one TrialDemand element per array item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TrialDemand", Order:=36)>  _
    Public Property TrialDemand() As CaseGetChargeTypeTrialDemand()
        Get
            Return Me.trialDemandField
        End Get
        Set
            Me.trialDemandField = value
            Me.RaisePropertyChanged("TrialDemand")
        End Set
    End Property
    
    ''' <summary>
    ''' This is mapped to an attribute named exactly "chargeKey", which is why the property keeps a
    ''' lower-case name. A Nothing value leaves the attribute off the element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property chargeKey() As String
        Get
            Return Me.chargeKeyField
        End Get
        Set
            Me.chargeKeyField = value
            Me.RaisePropertyChanged("chargeKey")
        End Set
    End Property
    
    ''' <summary>
    ''' This is a separate attribute from chargeKey with the same positiveInteger text mapping. The
    ''' class does not tie the two values together.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property chargeVersionKey() As String
        Get
            Return Me.chargeVersionKeyField
        End Get
        Set
            Me.chargeVersionKeyField = value
            Me.RaisePropertyChanged("chargeVersionKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Every property setter in the class raises this event, including the setters for the
    ''' Specified flags.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is shared by all setters in the class. It takes the property name as a literal string,
    ''' so renaming a property also means updating the string in its setter.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the hidden delegate field that Visual Basic declares for the
        ' event. Copying it to a local first means a handler removed by another thread between the
        ' check and the call cannot leave a Nothing delegate to be invoked.
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' When nothing is subscribed, the setter only stores the value and no event args object is
        ' created.
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One repeated supplemental statute entry inside a charge. AnonymousType:=true maps it to the
''' unnamed type nested in the ChargeStatuteSupplemental element, not to a named schema type. It
''' repeats some of the charge's own members (OffenseID, OffenseCite, OffenseDescriptionText,
''' SeverityLevelText, ChargeLegalDescriptionText), with its own element Order from 0 to 5.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetChargeTypeChargeStatuteSupplemental
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private statuteTypeTextField As SupplementalStatuteTypeCodeTextType
    
    Private offenseIDField As OffenseIDType
    
    Private offenseCiteField As String
    
    Private offenseDescriptionTextField As String
    
    Private severityLevelTextField As OffenseSeverityLevelTypeCodeTextType
    
    Private chargeLegalDescriptionTextField As String
    
    ''' <summary>
    ''' Because StatuteTypeText is nullable, a Nothing value produces an explicit nil element as the
    ''' first child rather than no element.
    ''' </summary>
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
    ''' OffenseID here is a separate value from the parent charge's OffenseID. Nothing links or
    ''' copies the two.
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
    ''' This is nullable the same way as the charge's SeverityLevelText, and Nothing writes
    ''' xsi:nil="true".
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
    
    ''' <summary>
    ''' ChargeLegalDescriptionText is the last element in this type's sequence. It is omitted when
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property ChargeLegalDescriptionText() As String
        Get
            Return Me.chargeLegalDescriptionTextField
        End Get
        Set
            Me.chargeLegalDescriptionTextField = value
            Me.RaisePropertyChanged("ChargeLegalDescriptionText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This uses the same local-copy notification pattern as the charge class. Each item raises
    ''' events only to its own subscribers.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' A coded text value. code is written as an attribute and Value as the element's text content. For
''' example, code "A" with Value "B" gives an element with attribute code="A" and inner text B.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class SupplementalStatuteTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Without an explicit name, the attribute is named after the property, "code". A Nothing value
    ''' omits the attribute.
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
    ''' XmlText puts this string directly inside the element instead of in a child element. A
    ''' Nothing value gives an element with no text.
    ''' </summary>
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
    
    ''' <summary>
    ''' Notifications here carry the names "code" and "Value", matching the property names exactly.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
