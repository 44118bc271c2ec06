' Describes which sections of a case a request asks for. It is a container with nineteen optional
' section slots, and each of the section classes shown here carries a single SelectedIndicator
' flag. XmlSerializer writes the slots as child elements in the fixed sequence set by their Order
' values and skips any slot left Nothing. Within a present section, it writes SelectedIndicator
' only when that flag is True. Every class raises PropertyChanged from each setter, but the events
' stay local: changing a section's flag notifies listeners on that section object, while the
' container reports only when a whole slot is replaced.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Unlike the section classes after it, this type is not anonymous, so it gets its own named XML
''' schema type in the declared namespace.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class CaseOptionsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every section field starts as Nothing, so a newly constructed options object serializes with
    ''' no section elements until a caller assigns instances.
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
    
    Private chargeField As CaseOptionsTypeCharge
    
    Private chargeDispositionsField As CaseOptionsTypeChargeDispositions
    
    Private courtDecisionsField As CaseOptionsTypeCourtDecisions
    
    Private interimConditionsOrderField As CaseOptionsTypeInterimConditionsOrder
    
    Private juvenileInterimPlacementOrderField As CaseOptionsTypeJuvenileInterimPlacementOrder
    
    Private warrantField As CaseOptionsTypeWarrant
    
    Private financialSummaryField As CaseOptionsTypeFinancialSummary
    
    Private bondField As CaseOptionsTypeBond
    
    Private citationDocumentField As CaseOptionsTypeCitationDocument
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CourtCaseHeaderGroup() As CaseOptionsTypeCourtCaseHeaderGroup
        Get
            Return Me.courtCaseHeaderGroupField
        End Get
        Set
            ' Order values 0 through 18 fix the element sequence. XmlSerializer rejects a type in
            ' which some elements carry an Order and others do not, so any added section needs its
            ' own number.
            Me.courtCaseHeaderGroupField = value
            ' Only replacing the whole section object raises this event; later changes to that
            ' object's SelectedIndicator raise events on the section itself, not here.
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
            ' The setter does not compare against the current value, so assigning the same
            ' instance again still raises the event.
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
            ' Assigning Nothing here drops the CasePartyRelation element from the next serialized
            ' output and still notifies listeners.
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
            ' Sections are independent slots, so setting Attorney has no effect on CaseProsecutor
            ' or any other section.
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
            ' The serialized position of this element stays fourth-based (Order 4) no matter in
            ' what order callers assign the properties.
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
            ' Each property holds a reference, so two option objects given the same section
            ' instance share its flag state.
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
            ' Like every slot here, a section left Nothing is simply absent from the XML rather
            ' than written as an empty or nil element.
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
            ' The property name string passed on must match the public property name exactly, or
            ' listeners keyed on the name will miss the change.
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
            ' On deserialization XmlSerializer calls this setter, so PropertyChanged also fires
            ' while an incoming document is being read.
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
            ' The getter returns the stored reference unchanged, so it returns Nothing for any
            ' section the caller or the incoming XML did not supply.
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
            ' For example, with only Charge set to an instance whose SelectedIndicator is True,
            ' the output holds one Charge element containing SelectedIndicator true. With Charge
            ' set but the flag left False, the output holds an empty Charge element instead.
            Me.chargeField = value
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
            ' The position in the output is governed by Order 11, not by the order of fields or
            ' property declarations in this class.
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
            ' A section that is present but unflagged and a section that is absent look different
            ' in the XML (an empty element versus no element), which a receiver may treat
            ' differently.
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
            ' Replacing a section object discards the old instance's flag, and any handlers
            ' attached to the old instance stay attached to it and not to the new one.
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
            ' The property name is passed as a literal, so renaming the property requires changing
            ' this string to keep notifications matching.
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
            ' As with the other slots, this setter accepts any instance or Nothing without
            ' checking it.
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
            ' Setting the value raises the event synchronously, so handlers run before the setter
            ' returns.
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
            ' This Bond option slot is separate from the bond status data type; it only records
            ' whether that section is requested.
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
            ' Order 18 makes this the last element written in the sequence.
            Me.citationDocumentField = value
            Me.RaisePropertyChanged("CitationDocument")
        End Set
    End Property
    
    ''' <summary>
    ''' Subscribers are held by this instance. The same event declaration repeats in each class
    ''' because none of them shares a base type beyond Object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is Protected, so only this class or a subclass can raise the event. The sender is
    ''' always the container itself.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class CaseOptionsTypeCourtCaseHeaderGroup
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The field starts False to match the DefaultValue below, so an object read from XML lacking
    ''' this element ends up False, just like a new one.
    ''' </summary>
    Private selectedIndicatorField As Boolean = false
    
    '''<remarks/>
    <System.ComponentModel.DefaultValueAttribute(false),  _
     System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property SelectedIndicator() As Boolean
        Get
            Return Me.selectedIndicatorField
        End Get
        Set
            ' Because of DefaultValue(false), XmlSerializer omits this element whenever the flag
            ' is False, so only True is visible in the XML.
            Me.selectedIndicatorField = value
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is this section object, so a listener attached only to the container never
        ' receives this notification.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class CaseOptionsTypeCourtCaseEvent
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The field starts False to agree with the declared default, so a missing element and a new
    ''' object both read as not selected.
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
            ' When the flag is False the element is left out on output, and when it is True it is
            ' written as true.
            Me.selectedIndicatorField = value
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class CaseOptionsTypeCasePartyRelation
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The field initializer and DefaultValue must stay equal; if they differed, a False value
    ''' would be omitted yet read back as the initializer's value.
    ''' </summary>
    Private selectedIndicatorField As Boolean = false
    
    '''<remarks/>
    <System.ComponentModel.DefaultValueAttribute(false),  _
     System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property SelectedIndicator() As Boolean
        Get
            Return Me.selectedIndicatorField
        End Get
        Set
            ' Setting False keeps the enclosing CasePartyRelation element but leaves it empty in
            ' the serialized output.
            Me.selectedIndicatorField = value
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class CaseOptionsTypeAttorney
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The field starts False, so a newly assigned Attorney section is present but not selected
    ''' until the flag is set.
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
            ' This raises the section's own PropertyChanged with "SelectedIndicator", never the
            ' container's "Attorney" notification.
            Me.selectedIndicatorField = value
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class CaseOptionsTypeCaseProsecutor
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The field starts False, matching DefaultValue(false), so an omitted element reads back as
    ''' not selected.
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
            ' Only a True value produces a SelectedIndicator element under CaseProsecutor, and
            ' False leaves the section element empty.
            Me.selectedIndicatorField = value
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The event fires on every assignment, including one that repeats the current value.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
