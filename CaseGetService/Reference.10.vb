' Defines data classes that XmlSerializer turns into, and builds from, the XML for one charge
' inside a case record: the offense, its dates and times, its indicators, supplemental statutes
' and arrest details. Each class keeps its values in private fields behind public properties. Each
' setter stores the value and then raises PropertyChanged, so bound views see every change.
' Serialization attributes decide element order, attribute versus element placement, and how empty
' values appear. Value-typed members with a companion Specified flag are written only when that
' flag is True, so a caller must set the value and the flag together.
Option Strict On
Option Explicit On



''' <summary>
''' One charge as it appears in the XML. Its child elements follow the Order numbers 0 through 36 on
''' the properties, and chargeKey and chargeVersionKey are written as attributes.
''' DebuggerStepThrough makes the debugger step over these simple accessors instead of into them.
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
    ''' Reference-typed fields such as this one are left out of the XML when they are Nothing, so no
    ''' presence flag is needed for them.
    ''' </summary>
    Private chargeSequenceIDField As ChargeSequenceIDType
    
    ''' <summary>
    ''' A Date cannot be Nothing; an unset Date holds DateTime.MinValue. That is why the next field
    ''' records whether a filed date is present at all.
    ''' </summary>
    Private chargeFiledDateField As Date
    
    Private chargeFiledDateFieldSpecified As Boolean
    
    Private offenseIDField As OffenseIDType
    
    Private offenseCiteField As String
    
    Private offenseDescriptionTextField As String
    
    ''' <summary>
    ''' There is no presence flag for this field, so the element is written even when it was never
    ''' set, and it then carries the default date 0001-01-01.
    ''' </summary>
    Private offenseDateField As Date
    
    Private offenseTimeField As Date
    
    Private offenseTimeFieldSpecified As Boolean
    
    Private offenseDateEndField As Date
    
    Private offenseDateEndFieldSpecified As Boolean
    
    Private offenseTimeEndField As Date
    
    Private offenseTimeEndFieldSpecified As Boolean
    
    ''' <summary>
    ''' There is no Specified companion, so this Boolean is written on every serialization, as false
    ''' when untouched.
    ''' </summary>
    Private offenseDatesOnOrAboutField As Boolean
    
    Private offenseTimesAtOrAboutField As Boolean
    
    ''' <summary>
    ''' This flag only affects OffenseTimesAtOrAbout; OffenseDatesOnOrAbout has no such flag.
    ''' </summary>
    Private offenseTimesAtOrAboutFieldSpecified As Boolean
    
    Private offenseLocationTextField As String
    
    Private offenseOwnerTextField As String
    
    ''' <summary>
    ''' Paired with offenseTypeTextFieldSpecified, which decides whether this value reaches the XML.
    ''' </summary>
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
    ''' Holds zero or more supplemental statute entries. Nothing and an empty array both produce no
    ''' elements.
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
    ''' Kept as a String because XmlSerializer maps the unbounded positiveInteger schema type to
    ''' String. The serializer parses nothing here, so the caller supplies the digit text.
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
    
    ''' <summary>
    ''' Repeating element, stored the same way as chargeStatuteSupplementalField.
    ''' </summary>
    Private trialDemandField() As CaseGetChargeTypeTrialDemand
    
    ''' <summary>
    ''' Serialized as an XML attribute of the charge element, not as a child element; see chargeKey.
    ''' </summary>
    Private chargeKeyField As String
    
    Private chargeVersionKeyField As String
    
    ''' <summary>
    ''' The Order values fix the sequence of child elements. XmlSerializer rejects a type in which
    ''' some element members carry Order and others do not, so a new element property needs its own
    ''' Order number as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ChargeSequenceID() As ChargeSequenceIDType
        Get
            Return Me.chargeSequenceIDField
        End Get
        Set
            ' The field is assigned before the event is raised, so handlers that read the property
            ' in response see the new value.
            Me.chargeSequenceIDField = value
            ' Raised on every assignment, even when the new value equals the old one. The string
            ' must match the property name exactly, or bindings listening for this property miss
            ' the change.
            Me.RaisePropertyChanged("ChargeSequenceID")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes only the calendar part, for example 2020-03-04. Any time-of-day in
    ''' the Date is dropped on output.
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
    ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer treats a Boolean named after
    ''' a member plus "Specified" as that member's presence switch: when the flag is False the
    ''' element is skipped on write, and it is set to True when the element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ChargeFiledDateSpecified() As Boolean
        Get
            Return Me.chargeFiledDateFieldSpecified
        End Get
        Set
            ' Setting ChargeFiledDate does not touch this flag, and the reverse is also true, so a
            ' caller that sets a date but leaves this False produces XML without it.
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
    ''' Unlike ChargeFiledDate, this element has no Specified switch and is emitted on every
    ''' serialization.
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
    ''' DataType "time" writes only the time-of-day portion of the Date. The date portion has no
    ''' effect on the XML.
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
    ''' Controls OffenseTime the same way ChargeFiledDateSpecified controls ChargeFiledDate.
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
    ''' End of an offense date range, written only when OffenseDateEndSpecified is True.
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
    
    ''' <summary>
    ''' End time of the offense. Like OffenseTime, only its time-of-day portion is written.
    ''' </summary>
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
    ''' Always serialized, because there is no companion Specified property for it.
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
    
    ''' <summary>
    ''' Written only when OffenseTimesAtOrAboutSpecified is True. Otherwise the element is absent
    ''' rather than false.
    ''' </summary>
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
    ''' Omitted from the XML unless OffenseTypeTextSpecified is True, whatever value is stored here.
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
    ''' IsNullable makes Nothing appear as an empty element marked xsi:nil="true" instead of leaving
    ''' the element out, so the element position stays present in the output.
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
    
    ''' <summary>
    ''' Same nil handling as SeverityLevelText: Nothing is written as a nil element.
    ''' </summary>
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
    ''' A plain optional String. Nothing omits the element, and an empty string writes an empty
    ''' element.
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
    
    ''' <summary>
    ''' Without IsNullable, Nothing here leaves the element out entirely rather than writing it as
    ''' nil.
    ''' </summary>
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
    ''' Written only when PredatoryOffenderRegistrationRequiredIndicatorSpecified is True. The
    ''' Boolean alone cannot distinguish false from absent.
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
    
    ''' <summary>
    ''' Paired with TargetedMisdemeanorIndicatorSpecified, just as the indicator above is paired
    ''' with its own flag.
    ''' </summary>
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
    ''' Giving XmlElement a name on an array property writes each item as a sibling
    ''' ChargeStatuteSupplemental element with no wrapper element around them. Replacing an item
    ''' inside the existing array raises no event; only assigning a new array does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ChargeStatuteSupplemental", Order:=20)>  _
    Public Property ChargeStatuteSupplemental() As CaseGetChargeTypeChargeStatuteSupplemental()
        Get
            Return Me.chargeStatuteSupplementalField
        End Get
        Set
            Me.chargeStatuteSupplementalField = value
            Me.RaisePropertyChanged("ChargeStatuteSupplemental")
        End Set
    End Property
    
    ''' <summary>
    ''' The arrest details are grouped in their own nested type and are left out when this property
    ''' is Nothing.
    ''' </summary>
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
    ''' Nil handling matches SeverityLevelText: Nothing still produces the element, with xsi:nil.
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
    
    ''' <summary>
    ''' Also nillable, so clearing it writes a nil element rather than removing the element.
    ''' </summary>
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
    ''' Typed as String for the positiveInteger schema type. A caller that wants a number must parse
    ''' the text itself, for example "3" into 3.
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
    ''' Written only when ReportToDPSIndicatorSpecified is True.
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
    
    ''' <summary>
    ''' Written only when ReportToDNRIndicatorSpecified is True.
    ''' </summary>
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
    ''' Flattened repeating element, like ChargeStatuteSupplemental: one TrialDemand element per
    ''' array item and no wrapper.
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
    ''' XmlAttribute with no explicit name uses the property name, so the lowercase spelling here is
    ''' the attribute name in the XML. Renaming the property changes the wire format.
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
    ''' Another attribute on the charge element. Nothing leaves it out, and the value is stored as
    ''' text for the positiveInteger type.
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
    ''' Raised by every property setter of this class through RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that derived classes can announce changes to their own properties. RaiseEvent
    ''' in Visual Basic does nothing when no handler is attached, so no null check is needed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One entry of CaseGetChargeType.ChargeStatuteSupplemental. AnonymousType marks its schema type as
''' declared inline in the parent element, not as a named type. Its members repeat a subset of the
''' charge's offense fields for the added statute.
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
    ''' The first element of each entry. It is nillable, so Nothing is written as a nil element.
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
    ''' Element order within each entry follows these Order numbers, 0 through 5, independently of
    ''' the charge's numbering.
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
    ''' Shares the severity type used by CaseGetChargeType.SeverityLevelText and, like it, writes
    ''' Nothing as nil.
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
    ''' Not nillable, so Nothing drops the element from the entry.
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
    ''' Same change notification as in CaseGetChargeType. Handlers on a supplemental entry are
    ''' separate from the parent charge's handlers, so a change here does not raise the parent's
    ''' event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A code-and-text pair. code becomes an attribute and Value becomes the element's text. For
''' example, code "A" with Value "B" is written as &lt;StatuteTypeText
''' code="A"&gt;B&lt;/StatuteTypeText&gt;, where the element name comes from the property that holds
''' this object.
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
    ''' Attribute named after the property, so it is written in lowercase as "code".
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
    ''' XmlText places this string as the element's character content, not as a child element.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            ' Within this setter, value is the incoming argument, even though Visual Basic names
            ' ignore case and the property is also called Value.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The arrest group under a charge. It is also an inline schema type, and its five elements follow
''' Order 0 through 4.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetChargeTypeArrest
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Paired with arrestDateFieldSpecified because a Date cannot be Nothing.
    ''' </summary>
    Private arrestDateField As Date
    
    Private arrestDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with arrestTimeFieldSpecified, following the same presence pattern as the arrest
    ''' date.
    ''' </summary>
    Private arrestTimeField As Date
    
    Private arrestTimeFieldSpecified As Boolean
    
    Private arrestingAgencyORIField As ArrestingAgencyCodeType
    
    Private arrestingAgencyControlNumberField As ControlNumberType
    
    Private arrestingOfficialField As OfficerType
    
    ''' <summary>
    ''' Only the calendar date is written, and only when ArrestDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property ArrestDate() As Date
        Get
            Return Me.arrestDateField
        End Get
        Set
            Me.arrestDateField = value
            Me.RaisePropertyChanged("ArrestDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True by the caller for ArrestDate to appear. It is set to True automatically
    ''' when the element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ArrestDateSpecified() As Boolean
        Get
            Return Me.arrestDateFieldSpecified
        End Get
        Set
            Me.arrestDateFieldSpecified = value
            Me.RaisePropertyChanged("ArrestDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The time-of-day portion alone is serialized, and only when ArrestTimeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=1)>  _
    Public Property ArrestTime() As Date
        Get
            Return Me.arrestTimeField
        End Get
        Set
            Me.arrestTimeField = value
            Me.RaisePropertyChanged("ArrestTime")
        End Set
    End Property
    
    ''' <summary>
    ''' Presence switch for ArrestTime, ignored as XML content itself.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ArrestTimeSpecified() As Boolean
        Get
            Return Me.arrestTimeFieldSpecified
        End Get
        Set
            Me.arrestTimeFieldSpecified = value
            Me.RaisePropertyChanged("ArrestTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The element is named ArrestingAgencyORI and holds an ArrestingAgencyCodeType, which in turn
    ''' writes its value as a child ID element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ArrestingAgencyORI() As ArrestingAgencyCodeType
        Get
            Return Me.arrestingAgencyORIField
        End Get
        Set
            Me.arrestingAgencyORIField = value
            Me.RaisePropertyChanged("ArrestingAgencyORI")
        End Set
    End Property
    
    ''' <summary>
    ''' Omitted when Nothing, like the other reference-typed elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ArrestingAgencyControlNumber() As ControlNumberType
        Get
            Return Me.arrestingAgencyControlNumberField
        End Get
        Set
            Me.arrestingAgencyControlNumberField = value
            Me.RaisePropertyChanged("ArrestingAgencyControlNumber")
        End Set
    End Property
    
    ''' <summary>
    ''' Omitted when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property ArrestingOfficial() As OfficerType
        Get
            Return Me.arrestingOfficialField
        End Get
        Set
            Me.arrestingOfficialField = value
            Me.RaisePropertyChanged("ArrestingOfficial")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by each setter of this class after the field is stored.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A named wrapper around a single ID element, so an agency identifier is written as
''' &lt;ID&gt;…&lt;/ID&gt; inside whichever element refers to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ArrestingAgencyCodeType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The only stored value of the wrapper. Nothing leaves the wrapper element empty.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' Order 0 is required here for consistency with the ordered members of the types that refer to
    ''' this one.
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
    ''' Raises PropertyChanged with the given name. Here "ID" is the only name passed to it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
