' Holds case data as plain objects that XmlSerializer reads from and writes to XML in one fixed
' namespace, with each property mapped to an element or attribute in a set order. CaseInformation
' is the root, and charges, charge dispositions, court decisions and warrants with their numbers
' and status entries hang below it as single objects or arrays. Every setter stores the value and
' then raises PropertyChanged with the property's name, so bound views and other listeners see
' each change as it happens. Optional value-type members come paired with a matching Specified
' flag that decides whether the element is written, so callers must set both.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Root of the case payload, whose nineteen serialized properties carry Order 0 through 18.
''' XmlSerializer requires an Order on every element member once any member has one, so a new
''' property needs its own Order value or the serializer rejects the whole type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseInformation
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Single header object. A null value leaves the CourtCaseHeaderGroup element out of the
    ''' written XML.
    ''' </summary>
    Private courtCaseHeaderGroupField As CourtCaseHeaderGroupType
    
    ''' <summary>
    ''' For this and the other flat arrays below, both a null array and an empty one produce no
    ''' elements. Reading XML that has no matching elements leaves the field null, so readers must
    ''' check for Nothing before looping.
    ''' </summary>
    Private courtCaseEventField() As CourtCaseEventType
    
    Private casePartyRelationField() As CasePartyRelationType
    
    Private attorneyField() As AttorneyType
    
    ''' <summary>
    ''' Shares AttorneyType with attorneyField; only the element name, Attorney or CaseProsecutor,
    ''' tells the two lists apart in the XML.
    ''' </summary>
    Private caseProsecutorField() As AttorneyType
    
    Private partyToTheActionField() As PartyToTheActionType
    
    Private subjectPartiesField As SubjectParties
    
    Private victimField() As VictimType
    
    Private witnessField() As WitnessType
    
    Private hearingTrialSettingField() As HearingTrialSettingType
    
    ''' <summary>
    ''' Holds CaseInformationCharge items rather than the plain charge type, so each charge can
    ''' carry its own version history.
    ''' </summary>
    Private chargeField() As CaseInformationCharge
    
    Private chargeDispositionsField As CaseInformationChargeDispositions
    
    Private courtDecisionsField As CaseInformationCourtDecisions
    
    Private interimConditionsOrderField() As InterimConditionsOrderType
    
    Private juvenileInterimPlacementOrderField() As JuvenileInterimPlacementOrderType
    
    Private warrantField() As CaseInformationWarrant
    
    ''' <summary>
    ''' Unlike the other arrays, this one is written inside a wrapper element; see the
    ''' FinancialSummary property.
    ''' </summary>
    Private financialSummaryField() As AssessmentType
    
    Private bondField() As CaseInformationBond
    
    Private citationDocumentField() As CaseGetCitationDocumentType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CourtCaseHeaderGroup() As CourtCaseHeaderGroupType
        Get
            Return Me.courtCaseHeaderGroupField
        End Get
        Set
            Me.courtCaseHeaderGroupField = value
            ' The string must match the property name exactly, because listeners compare it to
            ' find the changed member, and a misspelling silently breaks their updates. The event
            ' is raised even when the same value is assigned again.
            Me.RaisePropertyChanged("CourtCaseHeaderGroup")
        End Set
    End Property
    
    ''' <summary>
    ''' A named XmlElement on an array writes each item as a repeated CourtCaseEvent sibling
    ''' directly under CaseInformation, with no wrapper element around the group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CourtCaseEvent", Order:=1)>  _
    Public Property CourtCaseEvent() As CourtCaseEventType()
        Get
            Return Me.courtCaseEventField
        End Get
        Set
            Me.courtCaseEventField = value
            Me.RaisePropertyChanged("CourtCaseEvent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("CasePartyRelation", Order:=2)>  _
    Public Property CasePartyRelation() As CasePartyRelationType()
        Get
            Return Me.casePartyRelationField
        End Get
        Set
            Me.casePartyRelationField = value
            Me.RaisePropertyChanged("CasePartyRelation")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Attorney", Order:=3)>  _
    Public Property Attorney() As AttorneyType()
        Get
            Return Me.attorneyField
        End Get
        Set
            Me.attorneyField = value
            Me.RaisePropertyChanged("Attorney")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("CaseProsecutor", Order:=4)>  _
    Public Property CaseProsecutor() As AttorneyType()
        Get
            Return Me.caseProsecutorField
        End Get
        Set
            Me.caseProsecutorField = value
            Me.RaisePropertyChanged("CaseProsecutor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PartyToTheAction", Order:=5)>  _
    Public Property PartyToTheAction() As PartyToTheActionType()
        Get
            Return Me.partyToTheActionField
        End Get
        Set
            Me.partyToTheActionField = value
            Me.RaisePropertyChanged("PartyToTheAction")
        End Set
    End Property
    
    ''' <summary>
    ''' Single object rather than an array, so the XML holds at most one SubjectParties element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property SubjectParties() As SubjectParties
        Get
            Return Me.subjectPartiesField
        End Get
        Set
            Me.subjectPartiesField = value
            Me.RaisePropertyChanged("SubjectParties")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Victim", Order:=7)>  _
    Public Property Victim() As VictimType()
        Get
            Return Me.victimField
        End Get
        Set
            Me.victimField = value
            Me.RaisePropertyChanged("Victim")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Witness", Order:=8)>  _
    Public Property Witness() As WitnessType()
        Get
            Return Me.witnessField
        End Get
        Set
            Me.witnessField = value
            Me.RaisePropertyChanged("Witness")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("HearingTrialSetting", Order:=9)>  _
    Public Property HearingTrialSetting() As HearingTrialSettingType()
        Get
            Return Me.hearingTrialSettingField
        End Get
        Set
            Me.hearingTrialSettingField = value
            Me.RaisePropertyChanged("HearingTrialSetting")
        End Set
    End Property
    
    ''' <summary>
    ''' Each array entry becomes one Charge element whose content comes from CaseInformationCharge
    ''' and its base type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Charge", Order:=10)>  _
    Public Property Charge() As CaseInformationCharge()
        Get
            Return Me.chargeField
        End Get
        Set
            Me.chargeField = value
            Me.RaisePropertyChanged("Charge")
        End Set
    End Property
    
    ''' <summary>
    ''' A container object, not the dispositions themselves; the actual adjudications and
    ''' dispositions live in its Items array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property ChargeDispositions() As CaseInformationChargeDispositions
        Get
            Return Me.chargeDispositionsField
        End Get
        Set
            Me.chargeDispositionsField = value
            Me.RaisePropertyChanged("ChargeDispositions")
        End Set
    End Property
    
    ''' <summary>
    ''' Same container pattern as ChargeDispositions: the decisions sit in the Items array of this
    ''' object, and a null container omits the CourtDecisions element entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property CourtDecisions() As CaseInformationCourtDecisions
        Get
            Return Me.courtDecisionsField
        End Get
        Set
            Me.courtDecisionsField = value
            Me.RaisePropertyChanged("CourtDecisions")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("InterimConditionsOrder", Order:=13)>  _
    Public Property InterimConditionsOrder() As InterimConditionsOrderType()
        Get
            Return Me.interimConditionsOrderField
        End Get
        Set
            Me.interimConditionsOrderField = value
            Me.RaisePropertyChanged("InterimConditionsOrder")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("JuvenileInterimPlacementOrder", Order:=14)>  _
    Public Property JuvenileInterimPlacementOrder() As JuvenileInterimPlacementOrderType()
        Get
            Return Me.juvenileInterimPlacementOrderField
        End Get
        Set
            Me.juvenileInterimPlacementOrderField = value
            Me.RaisePropertyChanged("JuvenileInterimPlacementOrder")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Warrant", Order:=15)>  _
    Public Property Warrant() As CaseInformationWarrant()
        Get
            Return Me.warrantField
        End Get
        Set
            Me.warrantField = value
            Me.RaisePropertyChanged("Warrant")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray writes a FinancialSummary wrapper with one Assessment child per item, so an empty
    ''' array still produces an empty wrapper while a null array writes nothing. IsNullable false
    ''' means no nil-marked Assessment element is written for a null entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=16),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Assessment", IsNullable:=false)>  _
    Public Property FinancialSummary() As AssessmentType()
        Get
            Return Me.financialSummaryField
        End Get
        Set
            Me.financialSummaryField = value
            Me.RaisePropertyChanged("FinancialSummary")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Bond", Order:=17)>  _
    Public Property Bond() As CaseInformationBond()
        Get
            Return Me.bondField
        End Get
        Set
            Me.bondField = value
            Me.RaisePropertyChanged("Bond")
        End Set
    End Property
    
    ''' <summary>
    ''' Citation documents are the last element group, Order 18, so they appear after all bond
    ''' elements in the written XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CitationDocument", Order:=18)>  _
    Public Property CitationDocument() As CaseGetCitationDocumentType()
        Get
            Return Me.citationDocumentField
        End Get
        Set
            Me.citationDocumentField = value
            Me.RaisePropertyChanged("CitationDocument")
        End Set
    End Property
    
    ''' <summary>
    ''' With no handlers attached, RaiseEvent does nothing, so setters work the same whether or not
    ''' anything is listening.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Handlers run synchronously on the thread that called the setter, and the setter returns only
    ''' after every handler has finished.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Extends the base charge with a version history. XmlSerializer writes the base class's members
''' first and this class's ChargeHistory after them, so Order 0 here counts only within this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseInformationCharge
    Inherits CaseGetChargeType
    
    ''' <summary>
    ''' History entries are the plain base charge type, not this class, so a version cannot carry a
    ''' nested history of its own.
    ''' </summary>
    Private chargeHistoryField() As CaseGetChargeType
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ChargeVersion", IsNullable:=false)>  _
    Public Property ChargeHistory() As CaseGetChargeType()
        Get
            ' Items are written inside a ChargeHistory wrapper, each as a ChargeVersion element; a
            ' null array omits the wrapper, and IsNullable false keeps null entries from being
            ' written as nil elements.
            Return Me.chargeHistoryField
        End Get
        Set
            Me.chargeHistoryField = value
            ' Change notification goes through the inherited RaisePropertyChanged, since this
            ' class declares no event of its own.
            Me.RaisePropertyChanged("ChargeHistory")
        End Set
    End Property
End Class

''' <summary>
''' A choice container. One Items array holds adjudications and dispositions mixed in any order, and
''' each item's runtime type decides the XML element name it is written under.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseInformationChargeDispositions
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Typed as Object so both disposition classes fit in one array; any type other than the two
    ''' listed in the attributes makes serialization throw.
    ''' </summary>
    Private itemsField() As Object
    
    ''' <summary>
    ''' Both attributes share Order 0, so the two kinds may interleave. For example, an array of an
    ''' adjudication, then a disposition, then another adjudication is written as
    ''' ChargeAdjudication, ChargeDisposition, ChargeAdjudication. Reading maps each element name
    ''' back to an instance of its subclass.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ChargeAdjudication", GetType(CaseInformationChargeDispositionsChargeAdjudication), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ChargeDisposition", GetType(CaseInformationChargeDispositionsChargeDisposition), Order:=0)>  _
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
            Me.RaisePropertyChanged("Items")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Adds no members. It exists only to give the ChargeAdjudication element its own type in the Items
''' mapping, so callers must store this subclass in Items; a plain base-type instance matches
''' neither listed type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseInformationChargeDispositionsChargeAdjudication
    Inherits CaseGetChargeAdjudicationType
End Class

''' <summary>
''' Same role as the adjudication subclass: a distinct type that maps to the ChargeDisposition
''' element name within Items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseInformationChargeDispositionsChargeDisposition
    Inherits CaseGetChargeDispositionType
End Class

''' <summary>
''' A choice container like ChargeDispositions, with four possible element names chosen by each
''' item's runtime type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseInformationCourtDecisions
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private itemsField() As Object
    
    ''' <summary>
    ''' For example, a CaseGetSentenceDispositionType item is written as AdultSentence, and a
    ''' JuvenileJudgmentType item as JuvenileJudgment. An item of any unlisted type makes
    ''' serialization fail. On reading, each element name yields an instance of the matching type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AdultSentence", GetType(CaseGetSentenceDispositionType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("DelinquencyDisposition", GetType(CaseGetSentenceAdjudicationType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("FamilyJudgment", GetType(FamilyJudgmentType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("JuvenileJudgment", GetType(JuvenileJudgmentType), Order:=0)>  _
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
            Me.RaisePropertyChanged("Items")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One warrant with its number, dates, judge, subject, status history, charge, bond or hold, and
''' conditions. Its three dates and the condition total are value types, each paired with a
''' Specified flag that controls whether it is written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseInformationWarrant
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private warrantNumberField As WarrantNumberType
    
    Private courtNameField As CourtLocationCodeTextType
    
    ''' <summary>
    ''' A Date cannot be null, so an unset value is Date.MinValue; only issueDateFieldSpecified
    ''' tells whether a real issue date exists.
    ''' </summary>
    Private issueDateField As Date
    
    Private issueDateFieldSpecified As Boolean
    
    Private issuingJudgeField As JudicialOfficialType
    
    Private servedDateField As Date
    
    Private servedDateFieldSpecified As Boolean
    
    Private expirationDateField As Date
    
    Private expirationDateFieldSpecified As Boolean
    
    Private warrantTypeTextField As WarrantTypeCodeTextType
    
    Private warrantSubjectField As WarrantSubjectType
    
    Private warrantStatusField() As CaseInformationWarrantWarrantStatus
    
    ''' <summary>
    ''' A single charge, unlike CaseInformation's Charge array, and of the base type, so it carries
    ''' no version history.
    ''' </summary>
    Private chargeField As CaseGetChargeType
    
    ''' <summary>
    ''' Holds either a WarrantBondType or a boxed Boolean; see the Item property for how each one is
    ''' written.
    ''' </summary>
    Private itemField As Object
    
    Private warrantConditionField() As WarrantConditionType
    
    Private warrantConditionTotalAmountField As Double
    
    Private warrantConditionTotalAmountFieldSpecified As Boolean
    
    Private warrantNarrativeTextField As String
    
    Private warrantNotesField() As WarrantNotesType
    
    Private splitBondField As CaseInformationWarrantSplitBond
    
    Private warrantKeyField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property WarrantNumber() As WarrantNumberType
        Get
            Return Me.warrantNumberField
        End Get
        Set
            Me.warrantNumberField = value
            Me.RaisePropertyChanged("WarrantNumber")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CourtName() As CourtLocationCodeTextType
        Get
            Return Me.courtNameField
        End Get
        Set
            Me.courtNameField = value
            Me.RaisePropertyChanged("CourtName")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the calendar date, so any time-of-day part of the value is dropped
    ''' from the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property IssueDate() As Date
        Get
            Return Me.issueDateField
        End Get
        Set
            Me.issueDateField = value
            Me.RaisePropertyChanged("IssueDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. The serializer reads it to decide whether
    ''' to write IssueDate and sets it to True when an IssueDate element is read. Assigning
    ''' IssueDate does not change this flag, so a date set without also setting the flag to True is
    ''' silently left out of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IssueDateSpecified() As Boolean
        Get
            Return Me.issueDateFieldSpecified
        End Get
        Set
            Me.issueDateFieldSpecified = value
            Me.RaisePropertyChanged("IssueDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property IssuingJudge() As JudicialOfficialType
        Get
            Return Me.issuingJudgeField
        End Get
        Set
            Me.issuingJudgeField = value
            Me.RaisePropertyChanged("IssuingJudge")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
    Public Property ServedDate() As Date
        Get
            Return Me.servedDateField
        End Get
        Set
            Me.servedDateField = value
            Me.RaisePropertyChanged("ServedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Works like IssueDateSpecified: ServedDate is written only while this flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ServedDateSpecified() As Boolean
        Get
            Return Me.servedDateFieldSpecified
        End Get
        Set
            Me.servedDateFieldSpecified = value
            Me.RaisePropertyChanged("ServedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)>  _
    Public Property ExpirationDate() As Date
        Get
            Return Me.expirationDateField
        End Get
        Set
            Me.expirationDateField = value
            Me.RaisePropertyChanged("ExpirationDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Works like IssueDateSpecified: ExpirationDate is written only while this flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpirationDateSpecified() As Boolean
        Get
            Return Me.expirationDateFieldSpecified
        End Get
        Set
            Me.expirationDateFieldSpecified = value
            Me.RaisePropertyChanged("ExpirationDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property WarrantTypeText() As WarrantTypeCodeTextType
        Get
            Return Me.warrantTypeTextField
        End Get
        Set
            Me.warrantTypeTextField = value
            Me.RaisePropertyChanged("WarrantTypeText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property WarrantSubject() As WarrantSubjectType
        Get
            Return Me.warrantSubjectField
        End Get
        Set
            Me.warrantSubjectField = value
            Me.RaisePropertyChanged("WarrantSubject")
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated WarrantStatus elements with no wrapper; each entry carries its own
    ''' currentStatusIndicator attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("WarrantStatus", Order:=8)>  _
    Public Property WarrantStatus() As CaseInformationWarrantWarrantStatus()
        Get
            Return Me.warrantStatusField
        End Get
        Set
            Me.warrantStatusField = value
            Me.RaisePropertyChanged("WarrantStatus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property Charge() As CaseGetChargeType
        Get
            Return Me.chargeField
        End Get
        Set
            Me.chargeField = value
            Me.RaisePropertyChanged("Charge")
        End Set
    End Property
    
    ''' <summary>
    ''' The element name follows the runtime type of the value. For example, a WarrantBondType is
    ''' written as Bond, True as HoldIndicator containing true, and False still as HoldIndicator
    ''' containing false. Nothing writes neither element, and since the value is a single object, at
    ''' most one of the two appears.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Bond", GetType(WarrantBondType), Order:=10),  _
     System.Xml.Serialization.XmlElementAttribute("HoldIndicator", GetType(Boolean), Order:=10)>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("WarrantCondition", Order:=11)>  _
    Public Property WarrantCondition() As WarrantConditionType()
        Get
            Return Me.warrantConditionField
        End Get
        Set
            Me.warrantConditionField = value
            Me.RaisePropertyChanged("WarrantCondition")
        End Set
    End Property
    
    ''' <summary>
    ''' A Double cannot be null, so 0 is written only if WarrantConditionTotalAmountSpecified is
    ''' True; otherwise the element is omitted whatever the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property WarrantConditionTotalAmount() As Double
        Get
            Return Me.warrantConditionTotalAmountField
        End Get
        Set
            Me.warrantConditionTotalAmountField = value
            Me.RaisePropertyChanged("WarrantConditionTotalAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True alongside the amount for the total to reach the XML. After reading, True
    ''' means the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WarrantConditionTotalAmountSpecified() As Boolean
        Get
            Return Me.warrantConditionTotalAmountFieldSpecified
        End Get
        Set
            Me.warrantConditionTotalAmountFieldSpecified = value
            Me.RaisePropertyChanged("WarrantConditionTotalAmountSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A null string omits the WarrantNarrativeText element, while an empty string still writes an
    ''' empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property WarrantNarrativeText() As String
        Get
            Return Me.warrantNarrativeTextField
        End Get
        Set
            Me.warrantNarrativeTextField = value
            Me.RaisePropertyChanged("WarrantNarrativeText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("WarrantNotes", Order:=14)>  _
    Public Property WarrantNotes() As WarrantNotesType()
        Get
            Return Me.warrantNotesField
        End Get
        Set
            Me.warrantNotesField = value
            Me.RaisePropertyChanged("WarrantNotes")
        End Set
    End Property
    
    ''' <summary>
    ''' At most one SplitBond element per warrant; a null value leaves it out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property SplitBond() As CaseInformationWarrantSplitBond
        Get
            Return Me.splitBondField
        End Get
        Set
            Me.splitBondField = value
            Me.RaisePropertyChanged("SplitBond")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute, not an element, so it takes no Order. The value is kept as a
    ''' String, so this class does no numeric conversion, and a null value omits the attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property warrantKey() As String
        Get
            Return Me.warrantKeyField
        End Get
        Set
            Me.warrantKeyField = value
            Me.RaisePropertyChanged("warrantKey")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A named schema type, unlike the anonymous nested ones, wrapping a single ID element.
''' WarrantNumber holds one instance of it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class WarrantNumberType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A null ID leaves the ID element out, so the WarrantNumber element is written empty.
    ''' </summary>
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
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One entry in a warrant's status history. Only the time has a Specified flag; the date and the
''' boolean attribute are always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseInformationWarrantWarrantStatus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private warrantStatusTypeTextField As WarrantStatusTypeCodeTextType
    
    ''' <summary>
    ''' Has no Specified partner, so it is always written. If it was never set, Date.MinValue goes
    ''' out as 0001-01-01.
    ''' </summary>
    Private warrantStatusDateField As Date
    
    Private warrantStatusTimeField As Date
    
    Private warrantStatusTimeFieldSpecified As Boolean
    
    Private warrantLocationField As WarrantLocationTypeCodeTextType
    
    Private warrantStatusCommentField As String
    
    Private courtORIField As JudicialAgencyORIIDType
    
    Private currentStatusIndicatorField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property WarrantStatusTypeText() As WarrantStatusTypeCodeTextType
        Get
            Return Me.warrantStatusTypeTextField
        End Get
        Set
            Me.warrantStatusTypeTextField = value
            Me.RaisePropertyChanged("WarrantStatusTypeText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property WarrantStatusDate() As Date
        Get
            Return Me.warrantStatusDateField
        End Get
        Set
            Me.warrantStatusDateField = value
            Me.RaisePropertyChanged("WarrantStatusDate")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType time writes only the time of day, so the date part of this Date value is ignored on
    ''' output and WarrantStatusDate carries the date.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=2)>  _
    Public Property WarrantStatusTime() As Date
        Get
            Return Me.warrantStatusTimeField
        End Get
        Set
            Me.warrantStatusTimeField = value
            Me.RaisePropertyChanged("WarrantStatusTime")
        End Set
    End Property
    
    ''' <summary>
    ''' WarrantStatusTime is written only while this flag is True; setting the time alone does not
    ''' set it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WarrantStatusTimeSpecified() As Boolean
        Get
            Return Me.warrantStatusTimeFieldSpecified
        End Get
        Set
            Me.warrantStatusTimeFieldSpecified = value
            Me.RaisePropertyChanged("WarrantStatusTimeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property WarrantLocation() As WarrantLocationTypeCodeTextType
        Get
            Return Me.warrantLocationField
        End Get
        Set
            Me.warrantLocationField = value
            Me.RaisePropertyChanged("WarrantLocation")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property WarrantStatusComment() As String
        Get
            Return Me.warrantStatusCommentField
        End Get
        Set
            Me.warrantStatusCommentField = value
            Me.RaisePropertyChanged("WarrantStatusComment")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property CourtORI() As JudicialAgencyORIIDType
        Get
            Return Me.courtORIField
        End Get
        Set
            Me.courtORIField = value
            Me.RaisePropertyChanged("CourtORI")
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean attribute with no Specified flag, so it appears on every status entry, written as
    ''' false when never set.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentStatusIndicator() As Boolean
        Get
            Return Me.currentStatusIndicatorField
        End Get
        Set
            Me.currentStatusIndicatorField = value
            Me.RaisePropertyChanged("currentStatusIndicator")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Handlers run synchronously before the setter returns, and with none attached RaiseEvent has
    ''' no effect.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
