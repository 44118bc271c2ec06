' Defines data classes that the platform's XmlSerializer maps to and from elements of a court case
' XML schema: bond records with their status history and split-bond details, and a set of case
' options whose parts each carry one selection flag. Each class keeps its values in private fields
' behind public properties, and every setter writes its field and then calls RaisePropertyChanged
' with the property's own name, which raises the INotifyPropertyChanged event for bound views or
' other listeners. The Order values on the element attributes fix the sequence in which child
' elements are written and expected when read. Classes marked AnonymousType describe element
' contents declared inline in the schema, while CaseOptionsType is a named schema type that
' aggregates the option classes declared after it.
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseInformationWarrantSplitBond
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the association element written first (Order 0); because it is not marked IsNullable,
    ''' a Nothing reference leaves the element out of the output.
    ''' </summary>
    Private splitBondAssociationField As CaseInformationWarrantSplitBondSplitBondAssociation
    
    ''' <summary>
    ''' Double is a value type, so the amount element is always written; an unset instance
    ''' serializes as 0, and nothing here distinguishes a zero amount from one never supplied.
    ''' </summary>
    Private splitBondAmountField As Double
    
    ''' <summary>
    ''' Marked IsNullable, so a Nothing value is written as an element carrying xsi:nil="true"
    ''' instead of being omitted, and such a nil element read back yields Nothing.
    ''' </summary>
    Private splitBondTypeTextField As BondTypeCodeTextType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property SplitBondAssociation() As CaseInformationWarrantSplitBondSplitBondAssociation
        Get
            Return Me.splitBondAssociationField
        End Get
        Set
            ' The field is assigned before the notification so any handler that reads the property
            ' sees the new value; there is no comparison with the old value, so assigning the same
            ' value again still raises the event.
            Me.splitBondAssociationField = value
            Me.RaisePropertyChanged("SplitBondAssociation")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property SplitBondAmount() As Double
        Get
            Return Me.splitBondAmountField
        End Get
        Set
            Me.splitBondAmountField = value
            ' The string passed must match the property name exactly, since listeners compare
            ' against it; renaming the property without updating this literal leaves the
            ' notification pointing at a name that no longer exists.
            Me.RaisePropertyChanged("SplitBondAmount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property SplitBondTypeText() As BondTypeCodeTextType
        Get
            Return Me.splitBondTypeTextField
        End Get
        Set
            Me.splitBondTypeTextField = value
            ' XmlSerializer sets properties through these setters while reading, so deserializing
            ' an instance raises one event per element found, though normally no handler is
            ' attached yet.
            Me.RaisePropertyChanged("SplitBondTypeText")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by every setter in the class and Protected so a derived class could notify for its
    ''' own members; RaiseEvent does nothing when no handler is attached, so setters behave the same
    ''' before anyone subscribes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Passing Me as sender lets one handler subscribed to many instances tell which object
        ' changed; a new arguments object is created on each call.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseInformationBond
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' First child element of the bond (Order 0); like the other reference-typed members without
    ''' IsNullable, a Nothing value simply omits the element.
    ''' </summary>
    Private bondNumberField As BondNumberType
    
    ''' <summary>
    ''' Marked IsNullable together with BondPostedLocationText, so both always produce an element,
    ''' written as xsi:nil when the value is Nothing.
    ''' </summary>
    Private bondTypeTextField As BondTypeCodeTextType
    
    Private bondPostedLocationTextField As BondPostedLocationCodeTextType
    
    ''' <summary>
    ''' Serialized with the XML date type, so only the calendar date is written and any time-of-day
    ''' part is dropped; as a value type it is always emitted, and an unset field writes the minimum
    ''' Date value.
    ''' </summary>
    Private bondPostedDateField As Date
    
    ''' <summary>
    ''' BondStatus elements repeat directly inside the bond with no wrapper element; a Nothing or
    ''' empty array writes none of them.
    ''' </summary>
    Private bondStatusField() As CaseInformationBondBondStatus
    
    Private bondSubjectField As BondSubjectType
    
    ''' <summary>
    ''' Holds a choice between CashBond and SuretyBond elements sharing Order 6: when writing, each
    ''' item's runtime type picks the element name, and when reading, the element name picks which
    ''' type is created, so the array can mix both kinds.
    ''' </summary>
    Private itemsField() As Object
    
    Private bondLocationTextField As CourtLocationCodeTextType
    
    ''' <summary>
    ''' Charge elements repeat unwrapped at Order 8, after the bond location and before the comment.
    ''' </summary>
    Private chargeField() As CaseGetChargeType
    
    ''' <summary>
    ''' Plain string element: Nothing omits it, while an empty string writes an empty BondComment
    ''' element.
    ''' </summary>
    Private bondCommentField As String
    
    ''' <summary>
    ''' Written as an attribute on the bond element rather than a child, so Order does not apply to
    ''' it; the schema declares positiveInteger, but the value is held as a String rather than a
    ''' number.
    ''' </summary>
    Private bondKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property BondNumber() As BondNumberType
        Get
            Return Me.bondNumberField
        End Get
        Set
            Me.bondNumberField = value
            Me.RaisePropertyChanged("BondNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property BondTypeText() As BondTypeCodeTextType
        Get
            Return Me.bondTypeTextField
        End Get
        Set
            Me.bondTypeTextField = value
            Me.RaisePropertyChanged("BondTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property BondPostedLocationText() As BondPostedLocationCodeTextType
        Get
            Return Me.bondPostedLocationTextField
        End Get
        Set
            Me.bondPostedLocationTextField = value
            Me.RaisePropertyChanged("BondPostedLocationText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=3)>  _
    Public Property BondPostedDate() As Date
        Get
            Return Me.bondPostedDateField
        End Get
        Set
            Me.bondPostedDateField = value
            Me.RaisePropertyChanged("BondPostedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BondStatus", Order:=4)>  _
    Public Property BondStatus() As CaseInformationBondBondStatus()
        Get
            Return Me.bondStatusField
        End Get
        Set
            Me.bondStatusField = value
            ' Only assigning a new array raises this event; replacing or editing an entry inside
            ' the existing array does not notify anyone.
            Me.RaisePropertyChanged("BondStatus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property BondSubject() As BondSubjectType
        Get
            Return Me.bondSubjectField
        End Get
        Set
            Me.bondSubjectField = value
            Me.RaisePropertyChanged("BondSubject")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CashBond", GetType(CashBondType), Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute("SuretyBond", GetType(SuretyBondType), Order:=6)>  _
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
            ' As with BondStatus, listeners hear about a new Items array but not about changes to
            ' individual CashBond or SuretyBond entries within it.
            Me.RaisePropertyChanged("Items")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property BondLocationText() As CourtLocationCodeTextType
        Get
            Return Me.bondLocationTextField
        End Get
        Set
            Me.bondLocationTextField = value
            Me.RaisePropertyChanged("BondLocationText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Charge", Order:=8)>  _
    Public Property Charge() As CaseGetChargeType()
        Get
            Return Me.chargeField
        End Get
        Set
            Me.chargeField = value
            Me.RaisePropertyChanged("Charge")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property BondComment() As String
        Get
            Return Me.bondCommentField
        End Get
        Set
            Me.bondCommentField = value
            Me.RaisePropertyChanged("BondComment")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property bondKey() As String
        Get
            Return Me.bondKeyField
        End Get
        Set
            Me.bondKeyField = value
            ' The notified name starts with a lowercase b, matching the property exactly as
            ' declared, so listeners must use that casing.
            Me.RaisePropertyChanged("bondKey")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each class in this file declares its own copy of this helper because they all inherit
    ''' directly from Object and share no common base.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseInformationBondBondStatus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Uses the XML date type like BondPostedDate, so only the date portion of each status entry
    ''' survives a round trip.
    ''' </summary>
    Private bondStatusDateField As Date
    
    Private bondStatusTypeTextField As BondStatusTypeCodeTextType
    
    Private bondStatusLocationTextField As BondStatusLocationCodeTextType
    
    Private bondStatusCommentField As String
    
    ''' <summary>
    ''' Mapped to an attribute with no declared default, so it is written on every status entry,
    ''' including when False; if the attribute is absent on read, the field stays False.
    ''' </summary>
    Private currentStatusIndicatorField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property BondStatusDate() As Date
        Get
            Return Me.bondStatusDateField
        End Get
        Set
            Me.bondStatusDateField = value
            Me.RaisePropertyChanged("BondStatusDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property BondStatusTypeText() As BondStatusTypeCodeTextType
        Get
            Return Me.bondStatusTypeTextField
        End Get
        Set
            Me.bondStatusTypeTextField = value
            Me.RaisePropertyChanged("BondStatusTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property BondStatusLocationText() As BondStatusLocationCodeTextType
        Get
            Return Me.bondStatusLocationTextField
        End Get
        Set
            Me.bondStatusLocationTextField = value
            Me.RaisePropertyChanged("BondStatusLocationText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property BondStatusComment() As String
        Get
            ' Nothing omits the comment element, since it is not marked IsNullable.
            Return Me.bondStatusCommentField
        End Get
        Set
            Me.bondStatusCommentField = value
            Me.RaisePropertyChanged("BondStatusComment")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentStatusIndicator() As Boolean
        Get
            Return Me.currentStatusIndicatorField
        End Get
        Set
            Me.currentStatusIndicatorField = value
            ' Setting this on one status entry does not clear it on the others in the same bond;
            ' nothing here keeps a single current entry.
            Me.RaisePropertyChanged("currentStatusIndicator")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseOptionsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each option is a separate object holding one SelectedIndicator; a Nothing member omits that
    ''' option's element entirely, which differs from an element present with the flag False.
    ''' </summary>
    Private courtCaseHeaderGroupField As CaseOptionsTypeCourtCaseHeaderGroup
    
    Private courtCaseEventField As CaseOptionsTypeCourtCaseEvent
    
    Private casePartyRelationField As CaseOptionsTypeCasePartyRelation
    
    Private attorneyField As CaseOptionsTypeAttorney
    
    Private caseProsecutorField As CaseOptionsTypeCaseProsecutor
    
    Private subjectPartiesField As CaseOptionsTypeSubjectParties
    
    Private partyToTheActionField As CaseOptionsTypePartyToTheAction
    
    Private victimField As CaseOptionsTypeVictim
    
    Private witnessField As CaseOptionsTypeWitness
    
    Private hearingTrialSettingField As CaseOptionsTypeHearingTrialSetting
    
    ''' <summary>
    ''' Shares its name with CaseInformationBond.Charge but has a different type: here it is a
    ''' single options object, not an array of charges.
    ''' </summary>
    Private chargeField As CaseOptionsTypeCharge
    
    Private chargeDispositionsField As CaseOptionsTypeChargeDispositions
    
    Private courtDecisionsField As CaseOptionsTypeCourtDecisions
    
    Private interimConditionsOrderField As CaseOptionsTypeInterimConditionsOrder
    
    Private juvenileInterimPlacementOrderField As CaseOptionsTypeJuvenileInterimPlacementOrder
    
    Private warrantField As CaseOptionsTypeWarrant
    
    Private financialSummaryField As CaseOptionsTypeFinancialSummary
    
    Private bondField As CaseOptionsTypeBond
    
    ''' <summary>
    ''' Last member at Order 18; the Order values run 0 to 18 without gaps across the nineteen
    ''' members, so a new member needs an Order that keeps the sequence the schema expects.
    ''' </summary>
    Private citationDocumentField As CaseOptionsTypeCitationDocument
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CourtCaseHeaderGroup() As CaseOptionsTypeCourtCaseHeaderGroup
        Get
            Return Me.courtCaseHeaderGroupField
        End Get
        Set
            Me.courtCaseHeaderGroupField = value
            ' Replacing a whole option object raises the event here, but flipping
            ' SelectedIndicator on an existing option notifies only on that option object, not on
            ' the containing CaseOptionsType.
            Me.RaisePropertyChanged("CourtCaseHeaderGroup")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CourtCaseEvent() As CaseOptionsTypeCourtCaseEvent
        Get
            Return Me.courtCaseEventField
        End Get
        Set
            Me.courtCaseEventField = value
            Me.RaisePropertyChanged("CourtCaseEvent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property CasePartyRelation() As CaseOptionsTypeCasePartyRelation
        Get
            Return Me.casePartyRelationField
        End Get
        Set
            Me.casePartyRelationField = value
            Me.RaisePropertyChanged("CasePartyRelation")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Attorney() As CaseOptionsTypeAttorney
        Get
            Return Me.attorneyField
        End Get
        Set
            Me.attorneyField = value
            Me.RaisePropertyChanged("Attorney")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property CaseProsecutor() As CaseOptionsTypeCaseProsecutor
        Get
            Return Me.caseProsecutorField
        End Get
        Set
            Me.caseProsecutorField = value
            Me.RaisePropertyChanged("CaseProsecutor")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property SubjectParties() As CaseOptionsTypeSubjectParties
        Get
            Return Me.subjectPartiesField
        End Get
        Set
            Me.subjectPartiesField = value
            Me.RaisePropertyChanged("SubjectParties")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property PartyToTheAction() As CaseOptionsTypePartyToTheAction
        Get
            Return Me.partyToTheActionField
        End Get
        Set
            Me.partyToTheActionField = value
            Me.RaisePropertyChanged("PartyToTheAction")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property Victim() As CaseOptionsTypeVictim
        Get
            Return Me.victimField
        End Get
        Set
            Me.victimField = value
            Me.RaisePropertyChanged("Victim")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property Witness() As CaseOptionsTypeWitness
        Get
            Return Me.witnessField
        End Get
        Set
            Me.witnessField = value
            Me.RaisePropertyChanged("Witness")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property HearingTrialSetting() As CaseOptionsTypeHearingTrialSetting
        Get
            Return Me.hearingTrialSettingField
        End Get
        Set
            Me.hearingTrialSettingField = value
            Me.RaisePropertyChanged("HearingTrialSetting")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property Charge() As CaseOptionsTypeCharge
        Get
            Return Me.chargeField
        End Get
        Set
            Me.chargeField = value
            ' A listener bound to Charge on this class receives the same name string as one bound
            ' to CaseInformationBond.Charge; the sender is what tells them apart.
            Me.RaisePropertyChanged("Charge")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property ChargeDispositions() As CaseOptionsTypeChargeDispositions
        Get
            Return Me.chargeDispositionsField
        End Get
        Set
            Me.chargeDispositionsField = value
            Me.RaisePropertyChanged("ChargeDispositions")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property CourtDecisions() As CaseOptionsTypeCourtDecisions
        Get
            Return Me.courtDecisionsField
        End Get
        Set
            Me.courtDecisionsField = value
            Me.RaisePropertyChanged("CourtDecisions")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property InterimConditionsOrder() As CaseOptionsTypeInterimConditionsOrder
        Get
            Return Me.interimConditionsOrderField
        End Get
        Set
            Me.interimConditionsOrderField = value
            Me.RaisePropertyChanged("InterimConditionsOrder")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property JuvenileInterimPlacementOrder() As CaseOptionsTypeJuvenileInterimPlacementOrder
        Get
            Return Me.juvenileInterimPlacementOrderField
        End Get
        Set
            Me.juvenileInterimPlacementOrderField = value
            Me.RaisePropertyChanged("JuvenileInterimPlacementOrder")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property Warrant() As CaseOptionsTypeWarrant
        Get
            Return Me.warrantField
        End Get
        Set
            Me.warrantField = value
            Me.RaisePropertyChanged("Warrant")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property FinancialSummary() As CaseOptionsTypeFinancialSummary
        Get
            Return Me.financialSummaryField
        End Get
        Set
            Me.financialSummaryField = value
            Me.RaisePropertyChanged("FinancialSummary")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property Bond() As CaseOptionsTypeBond
        Get
            Return Me.bondField
        End Get
        Set
            Me.bondField = value
            Me.RaisePropertyChanged("Bond")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property CitationDocument() As CaseOptionsTypeCitationDocument
        Get
            Return Me.citationDocumentField
        End Get
        Set
            Me.citationDocumentField = value
            ' Assigning Nothing also raises the event, and afterwards the CitationDocument element
            ' is no longer written.
            Me.RaisePropertyChanged("CitationDocument")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same notification helper as the bond classes; all nineteen setters above route through it
    ''' with their own property names.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseOptionsTypeCourtCaseHeaderGroup
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The initializer and the DefaultValue(false) attribute agree: XmlSerializer omits the element
    ''' when the value equals the default, so False yields an empty option element, and on reading a
    ''' missing element leaves False in place.
    ''' </summary>
    Private selectedIndicatorField As Boolean = false
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0),  _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property SelectedIndicator() As Boolean
        Get
            Return Me.selectedIndicatorField
        End Get
        Set
            Me.selectedIndicatorField = value
            ' Raised on this option object only; a CaseOptionsType holding it is not notified of
            ' the change.
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseOptionsTypeCourtCaseEvent
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same single-flag shape as the header group option: only True is written out as a
    ''' SelectedIndicator element.
    ''' </summary>
    Private selectedIndicatorField As Boolean = false
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0),  _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property SelectedIndicator() As Boolean
        Get
            Return Me.selectedIndicatorField
        End Get
        Set
            Me.selectedIndicatorField = value
            ' Setting False when the field is already False still raises the event, because the
            ' setter never compares values.
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseOptionsTypeCasePartyRelation
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Defaults to False by both the initializer and the DefaultValue attribute, so an unselected
    ''' relation option writes no SelectedIndicator child.
    ''' </summary>
    Private selectedIndicatorField As Boolean = false
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0),  _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property SelectedIndicator() As Boolean
        Get
            Return Me.selectedIndicatorField
        End Get
        Set
            Me.selectedIndicatorField = value
            ' The literal matches the property name, which is the same in every option class, so
            ' handlers must use the sender to know which option changed.
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseOptionsTypeAttorney
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' As in the other option classes, a freshly created instance and one read from an empty
    ''' element both end up with this flag False.
    ''' </summary>
    Private selectedIndicatorField As Boolean = false
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0),  _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property SelectedIndicator() As Boolean
        Get
            Return Me.selectedIndicatorField
        End Get
        Set
            Me.selectedIndicatorField = value
            ' Fires after the new flag is stored, so a handler reading SelectedIndicator sees the
            ' updated value.
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseOptionsTypeCaseProsecutor
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Follows the same default rule: False is omitted on write and restored from the initializer
    ''' on read.
    ''' </summary>
    Private selectedIndicatorField As Boolean = false
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0),  _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property SelectedIndicator() As Boolean
        Get
            Return Me.selectedIndicatorField
        End Get
        Set
            Me.selectedIndicatorField = value
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Sender is this option instance, so a handler attached to several options can tell which
        ' one changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
