' Plain data classes that XmlSerializer maps to and from case-information XML in a single CourtXML
' namespace. CaseInformation is the root record: each property carries one part of the case, and
' the Order values fix the order in which child elements are written and expected. Charge
' dispositions and court decisions are held in typed Items arrays, where the element name and the
' object's runtime type must agree. Every property setter stores the value first and then raises
' PropertyChanged with the property's name, so bound code can see the change.
Option Strict On
Option Explicit On



''' <summary>
''' Root record for one case. Members map to child elements in the XmlTypeAttribute namespace. An
''' array property left as Nothing writes no elements, and an element that is missing on read leaves
''' its property as Nothing.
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
    ''' Single header group written as one element at position 0. It is not checked for Nothing, so
    ''' callers must allow for it being absent.
    ''' </summary>
    Private courtCaseHeaderGroupField As CourtCaseHeaderGroupType
    
    ''' <summary>
    ''' Holds repeated CourtCaseEvent elements. XmlElementAttribute on an array writes each item as
    ''' its own sibling element with no wrapper, so Nothing and an empty array produce the same XML.
    ''' </summary>
    Private courtCaseEventField() As CourtCaseEventType
    
    Private casePartyRelationField() As CasePartyRelationType
    
    Private attorneyField() As AttorneyType
    
    Private caseProsecutorField() As AttorneyType
    
    Private partyToTheActionField() As PartyToTheActionType
    
    Private subjectPartiesField As SubjectParties
    
    Private victimField() As VictimType
    
    Private witnessField() As WitnessType
    
    Private hearingTrialSettingField() As HearingTrialSettingType
    
    Private chargeField() As CaseInformationCharge
    
    Private chargeDispositionsField As CaseInformationChargeDispositions
    
    Private courtDecisionsField As CaseInformationCourtDecisions
    
    Private interimConditionsOrderField() As InterimConditionsOrderType
    
    Private juvenileInterimPlacementOrderField() As JuvenileInterimPlacementOrderType
    
    Private warrantField() As CaseInformationWarrant
    
    Private financialSummaryField() As AssessmentType
    
    Private bondField() As CaseInformationBond
    
    Private citationDocumentField() As CaseGetCitationDocumentType
    
    ''' <summary>
    ''' The Order values run from 0 to 18 across the properties and give the element sequence. If an
    ''' Order number changes, the XML no longer follows the schema's sequence, and reading XML
    ''' written in the old sequence may skip elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CourtCaseHeaderGroup() As CourtCaseHeaderGroupType
        Get
            Return Me.courtCaseHeaderGroupField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads the
            ' property back gets the new value. The setter has no equality check, so assigning the
            ' same reference again still raises the event.
            Me.courtCaseHeaderGroupField = value
            Me.RaisePropertyChanged("CourtCaseHeaderGroup")
        End Set
    End Property
    
    ''' <summary>
    ''' The element name is given explicitly because the array is flattened: three events become
    ''' three sibling CourtCaseEvent elements at position 1.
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
    
    ''' <summary>
    ''' CaseProsecutor uses the same AttorneyType as Attorney. Only the element name and its
    ''' position (3 or 4) tell the two lists apart in the XML.
    ''' </summary>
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
    ''' The property shares its name with its type. The element name therefore comes from the
    ''' property, and no explicit name is needed.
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
    ''' Unlike the other arrays, FinancialSummary is wrapped. Two assessments are written as one
    ''' FinancialSummary element holding two Assessment children. IsNullable false makes the
    ''' serializer skip Nothing entries instead of writing nil elements. An empty array still writes
    ''' an empty FinancialSummary wrapper, while Nothing writes no wrapper at all.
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
    ''' Any listener can subscribe. RaiseEvent in Visual Basic does nothing when no handler is
    ''' attached, so the setters need no null check.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so derived classes can raise the event for their own properties using the same
    ''' name-based arguments.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A charge element that adds a history list to the inherited charge members. AnonymousType means
''' the schema defines this type inline under its parent element, not as a named type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseInformationCharge
    Inherits CaseGetChargeType
    
    ''' <summary>
    ''' Earlier versions of the charge, kept in the base charge type rather than in this class. As a
    ''' result, a history entry cannot itself carry a history.
    ''' </summary>
    Private chargeHistoryField() As CaseGetChargeType
    
    ''' <summary>
    ''' The Order applies among this class's own members. The ChargeHistory wrapper holds one
    ''' ChargeVersion child per entry, and Nothing entries are skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ChargeVersion", IsNullable:=false)>  _
    Public Property ChargeHistory() As CaseGetChargeType()
        Get
            Return Me.chargeHistoryField
        End Get
        Set
            Me.chargeHistoryField = value
            ' Calls the RaisePropertyChanged inherited from CaseGetChargeType. The base type
            ' therefore has to expose that method for this setter to notify listeners.
            Me.RaisePropertyChanged("ChargeHistory")
        End Set
    End Property
End Class

''' <summary>
''' Container for a mixed, ordered list of charge adjudications and charge dispositions under a
''' single ChargeDispositions element.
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
    ''' Typed as Object because the list holds two different classes. Their relative order in the
    ''' array is kept as-is in the XML.
    ''' </summary>
    Private itemsField() As Object
    
    ''' <summary>
    ''' Both attributes share Order 0, which forms a choice. On write, the serializer picks the
    ''' element name from each item's runtime type. An item that is neither of the two mapped types
    ''' causes serialization to fail. On read, each element name decides which class is created.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no members of its own. The separate class exists so the ChargeAdjudication element maps to
''' its own anonymous type while reusing the members of CaseGetChargeAdjudicationType.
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
''' Same pattern for ChargeDisposition. This distinct type is what lets the Items choice tell the
''' two element names apart by runtime type.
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
''' Container for a choice of court decisions under one CourtDecisions element. Adult, juvenile,
''' family and delinquency outcomes can appear in any order.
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
    ''' Each of the four element names is bound to a different class. For example, a
    ''' CaseGetSentenceDispositionType item is written as AdultSentence and a JuvenileJudgmentType
    ''' item as JuvenileJudgment. Two entries must not map to the same type, or the serializer
    ''' cannot choose a name. Consumers need a type check on each Object item to find out which kind
    ''' of decision it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AdultSentence", GetType(CaseGetSentenceDispositionType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("JuvenileJudgment", GetType(JuvenileJudgmentType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("FamilyJudgment", GetType(FamilyJudgmentType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("DelinquencyDisposition", GetType(CaseGetSentenceAdjudicationType), Order:=0)>  _
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
            Me.RaisePropertyChanged("Items")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Works the same way as the method in CaseInformation, but this class keeps its own event and
    ''' listener list.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
