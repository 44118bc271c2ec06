' Classes that XmlSerializer maps onto types in the CourtXML/3 namespace, covering parts of a
' judgment: who visitation is granted to, the subjects of a judgment, reimbursement obligations,
' and links from an amended judgment to an earlier one. Each class keeps its data in private
' fields behind properties. Each setter stores the value and then raises PropertyChanged, so
' listeners see every assignment. A judgment is built by assigning child objects to their parent's
' properties, and serialisation then writes the elements in their Order values. Optional
' value-type elements are paired with a Boolean Specified property that decides whether the
' element is written at all.
Option Strict On
Option Explicit On



''' <summary>
''' AnonymousType set to true means the schema defines this type inline inside its parent element
''' rather than as a named complex type, so it has no type name of its own in the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenileJudgmentTypeVisitationGrantedTo
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declared as Object because the XML allows one of two alternative elements here, and those
    ''' two alternatives have unrelated types.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' When writing, XmlSerializer chooses the element name from the runtime type of Item. A
    ''' GrantedToPartyReferenceID instance becomes a GrantedToPartyReferenceID element, and a
    ''' PartyNameAddressPhoneEmailType becomes GrantedToParty. When reading, the element name
    ''' decides which type is created. Assigning any other type makes serialisation fail, and
    ''' Nothing writes neither element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("GrantedToPartyReferenceID", GetType(JuvenileJudgmentTypeVisitationGrantedToGrantedToPartyReferenceID), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GrantedToParty", GetType(PartyNameAddressPhoneEmailType), Order:=0)>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            ' The event is raised after the store, so handlers that read Item see the new value.
            ' It fires even when the same value is assigned again, because there is no equality
            ' check.
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
    ''' <summary>
    ''' Occurs when a property value changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises the <see cref="PropertyChanged"/> event for a property.
    ''' </summary>
    ''' <param name="propertyName">Name of the property that changed.</param>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the event's hidden backing delegate to a local first means a handler removed on
        ' another thread between the check and the call cannot leave a null delegate to be
        ' invoked.
        Dim e As System.ComponentModel.PropertyChangedEventHandler = PropertyChangedEvent
        ' With no subscribers the backing delegate is Nothing, and raising the event is skipped
        ' entirely.
        If (Not (e) Is Nothing) Then
            e(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenileJudgmentTypeVisitationGrantedToGrantedToPartyReferenceID
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The key is held as text and written as an XML attribute typed positiveInteger. The setter
    ''' performs no digit or range check, so a value is stored exactly as given.
    ''' </summary>
    Private partyKeyField As String
    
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
    
    ''' <summary>
    ''' Occurs when a property value changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises the <see cref="PropertyChanged"/> event for a property.
    ''' </summary>
    ''' <param name="propertyName">Name of the property that changed.</param>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim e As System.ComponentModel.PropertyChangedEventHandler = PropertyChangedEvent
        If (Not (e) Is Nothing) Then
            e(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenileJudgmentTypeJudgmentSubject
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Both arrays serialise unwrapped, with no container element. Each entry becomes its own
    ''' ChildNonDelinquent or ParentGuardianCustodian element. Because of Order 0 and 1, all
    ''' children are written before all parents, and a Nothing array writes no elements.
    ''' </summary>
    Private childNonDelinquentField() As ChildNonDelinquentType
    
    Private parentGuardianCustodianField() As ParentGuardianCustodianType
    
    <System.Xml.Serialization.XmlElementAttribute("ChildNonDelinquent", Order:=0)>  _
    Public Property ChildNonDelinquent() As ChildNonDelinquentType()
        Get
            Return Me.childNonDelinquentField
        End Get
        Set
            ' Only replacing the whole array raises PropertyChanged. Changing an entry inside the
            ' existing array does not notify listeners.
            Me.childNonDelinquentField = value
            Me.RaisePropertyChanged("ChildNonDelinquent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ParentGuardianCustodian", Order:=1)>  _
    Public Property ParentGuardianCustodian() As ParentGuardianCustodianType()
        Get
            Return Me.parentGuardianCustodianField
        End Get
        Set
            Me.parentGuardianCustodianField = value
            Me.RaisePropertyChanged("ParentGuardianCustodian")
        End Set
    End Property
    
    ''' <summary>
    ''' Occurs when a property value changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises the <see cref="PropertyChanged"/> event for a property.
    ''' </summary>
    ''' <param name="propertyName">Name of the property that changed.</param>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim e As System.ComponentModel.PropertyChangedEventHandler = PropertyChangedEvent
        If (Not (e) Is Nothing) Then
            e(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenileJudgmentTypeReimbursement
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' StartDate has no Specified partner, so it is always written. An unset field writes the
    ''' default Date value rather than being omitted.
    ''' </summary>
    Private startDateField As Date
    
    Private dueDateField As Date
    
    ''' <summary>
    ''' XmlSerializer writes DueDate only when this flag is True, and it sets the flag to True when
    ''' it reads a DueDate element. Setting DueDate alone does not set the flag, so a caller must
    ''' set both.
    ''' </summary>
    Private dueDateFieldSpecified As Boolean
    
    Private reimbursementTypeField As JuvenileJudgmentTypeReimbursementReimbursementType
    
    Private obligorPayorField As PartyNameType
    
    Private obligeePayeeField As String
    
    Private amountField As Double
    
    Private amountFieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType date writes only the calendar date. Any time of day is dropped on write, and the
    ''' value reads back as midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property StartDate() As Date
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("StartDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property DueDate() As Date
        Get
            Return Me.dueDateField
        End Get
        Set
            Me.dueDateField = value
            Me.RaisePropertyChanged("DueDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still consults it by name to
    ''' decide whether DueDate is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DueDateSpecified() As Boolean
        Get
            Return Me.dueDateFieldSpecified
        End Get
        Set
            Me.dueDateFieldSpecified = value
            Me.RaisePropertyChanged("DueDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' This element has no Specified partner, so XmlSerializer always considers it for output, at
    ''' position 2 between DueDate and ObligorPayor.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ReimbursementType() As JuvenileJudgmentTypeReimbursementReimbursementType
        Get
            Return Me.reimbursementTypeField
        End Get
        Set
            Me.reimbursementTypeField = value
            Me.RaisePropertyChanged("ReimbursementType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ObligorPayor() As PartyNameType
        Get
            Return Me.obligorPayorField
        End Get
        Set
            Me.obligorPayorField = value
            Me.RaisePropertyChanged("ObligorPayor")
        End Set
    End Property
    
    ''' <summary>
    ''' Being a reference type, this needs no Specified flag. Nothing simply omits the ObligeePayee
    ''' element, while an empty string still writes an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property ObligeePayee() As String
        Get
            Return Me.obligeePayeeField
        End Get
        Set
            Me.obligeePayeeField = value
            Me.RaisePropertyChanged("ObligeePayee")
        End Set
    End Property
    
    ''' <summary>
    ''' Amount is only written together with AmountSpecified. For example, Amount set to 12.5 with
    ''' AmountSpecified False produces no Amount element, and after AmountSpecified is set to True
    ''' the element carries 12.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property Amount() As Double
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
            Me.RaisePropertyChanged("Amount")
        End Set
    End Property
    
    ''' <summary>
    ''' Like DueDateSpecified, this flag is set to True on read only when an Amount element was
    ''' present. After reading, a zero Amount with the flag False therefore means the element was
    ''' absent, not that it held zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AmountSpecified() As Boolean
        Get
            Return Me.amountFieldSpecified
        End Get
        Set
            Me.amountFieldSpecified = value
            Me.RaisePropertyChanged("AmountSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Occurs when a property value changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises the <see cref="PropertyChanged"/> event for a property.
    ''' </summary>
    ''' <param name="propertyName">Name of the property that changed.</param>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim e As System.ComponentModel.PropertyChangedEventHandler = PropertyChangedEvent
        If (Not (e) Is Nothing) Then
            e(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenileJudgmentTypeAmendedJudgment
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private amendedReasonTextField As String
    
    ''' <summary>
    ''' AmendedDate has no Specified flag, so it is always written. An object created without
    ''' setting it emits the default Date value.
    ''' </summary>
    Private amendedDateField As Date
    
    ''' <summary>
    ''' The judgment being amended is referenced only by key, through the judgmentKey attribute of
    ''' the nested object. The amended judgment is not held here as a full object.
    ''' </summary>
    Private judgmentReferenceField As JuvenileJudgmentTypeAmendedJudgmentJudgmentReference
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property AmendedReasonText() As String
        Get
            Return Me.amendedReasonTextField
        End Get
        Set
            Me.amendedReasonTextField = value
            Me.RaisePropertyChanged("AmendedReasonText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property AmendedDate() As Date
        Get
            Return Me.amendedDateField
        End Get
        Set
            Me.amendedDateField = value
            Me.RaisePropertyChanged("AmendedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property JudgmentReference() As JuvenileJudgmentTypeAmendedJudgmentJudgmentReference
        Get
            Return Me.judgmentReferenceField
        End Get
        Set
            Me.judgmentReferenceField = value
            Me.RaisePropertyChanged("JudgmentReference")
        End Set
    End Property
    
    ''' <summary>
    ''' Occurs when a property value changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises the <see cref="PropertyChanged"/> event for a property.
    ''' </summary>
    ''' <param name="propertyName">Name of the property that changed.</param>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim e As System.ComponentModel.PropertyChangedEventHandler = PropertyChangedEvent
        If (Not (e) Is Nothing) Then
            e(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenileJudgmentTypeAmendedJudgmentJudgmentReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private judgmentKeyField As String
    
    ''' <summary>
    ''' The key is written as an attribute, not a child element, so it sits on the JudgmentReference
    ''' element itself and takes no part in the Order sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property judgmentKey() As String
        Get
            Return Me.judgmentKeyField
        End Get
        Set
            Me.judgmentKeyField = value
            Me.RaisePropertyChanged("judgmentKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Occurs when a property value changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises the <see cref="PropertyChanged"/> event for a property.
    ''' </summary>
    ''' <param name="propertyName">Name of the property that changed.</param>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim e As System.ComponentModel.PropertyChangedEventHandler = PropertyChangedEvent
        If (Not (e) Is Nothing) Then
            e(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class FamilyJudgmentType
    Inherits JudgmentEventType
    
    ''' <summary>
    ''' The setters in this class call RaisePropertyChanged without declaring it or the event here.
    ''' Notification is therefore supplied through JudgmentEventType or another part of this partial
    ''' class, and it behaves as that shared implementation does.
    ''' </summary>
    Private conditionSetField() As FamilyJudgmentTypeConditionSet
    
    ''' <summary>
    ''' As with the other arrays, each Custody entry is written as a sibling element. The Order
    ''' values fix the sequence ConditionSet, Custody, Visitation, JudgmentSubject, Reimbursement,
    ''' Award, Support, AmendedJudgment, which the serializer keeps on write.
    ''' </summary>
    Private custodyField() As JudgmentCustodyType
    
    Private visitationField() As FamilyJudgmentTypeVisitation
    
    ''' <summary>
    ''' Unlike the juvenile subject type, which splits subjects into children and parents, family
    ''' judgment subjects are a single repeated list of PartyNameAddressPhoneEmailType.
    ''' </summary>
    Private judgmentSubjectField() As PartyNameAddressPhoneEmailType
    
    Private reimbursementField() As FamilyJudgmentTypeReimbursement
    
    Private awardField() As JudgmentAwardType
    
    ''' <summary>
    ''' Support is a single object rather than an array, so at most one Support element is written.
    ''' Nothing omits it.
    ''' </summary>
    Private supportField As JudgmentSupportType
    
    ''' <summary>
    ''' This is the family counterpart of the juvenile amended-judgment class defined earlier in
    ''' this file. It is assigned as a whole object, so changes made inside it do not raise
    ''' PropertyChanged on this judgment.
    ''' </summary>
    Private amendedJudgmentField As FamilyJudgmentTypeAmendedJudgment
    
    Private judgmentKeyField As String
    
    <System.Xml.Serialization.XmlElementAttribute("ConditionSet", Order:=0)>  _
    Public Property ConditionSet() As FamilyJudgmentTypeConditionSet()
        Get
            Return Me.conditionSetField
        End Get
        Set
            Me.conditionSetField = value
            Me.RaisePropertyChanged("ConditionSet")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Custody", Order:=1)>  _
    Public Property Custody() As JudgmentCustodyType()
        Get
            Return Me.custodyField
        End Get
        Set
            Me.custodyField = value
            Me.RaisePropertyChanged("Custody")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Visitation", Order:=2)>  _
    Public Property Visitation() As FamilyJudgmentTypeVisitation()
        Get
            Return Me.visitationField
        End Get
        Set
            Me.visitationField = value
            Me.RaisePropertyChanged("Visitation")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("JudgmentSubject", Order:=3)>  _
    Public Property JudgmentSubject() As PartyNameAddressPhoneEmailType()
        Get
            Return Me.judgmentSubjectField
        End Get
        Set
            Me.judgmentSubjectField = value
            Me.RaisePropertyChanged("JudgmentSubject")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Reimbursement", Order:=4)>  _
    Public Property Reimbursement() As FamilyJudgmentTypeReimbursement()
        Get
            Return Me.reimbursementField
        End Get
        Set
            Me.reimbursementField = value
            Me.RaisePropertyChanged("Reimbursement")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Award", Order:=5)>  _
    Public Property Award() As JudgmentAwardType()
        Get
            Return Me.awardField
        End Get
        Set
            Me.awardField = value
            Me.RaisePropertyChanged("Award")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property Support() As JudgmentSupportType
        Get
            Return Me.supportField
        End Get
        Set
            Me.supportField = value
            Me.RaisePropertyChanged("Support")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property AmendedJudgment() As FamilyJudgmentTypeAmendedJudgment
        Get
            Return Me.amendedJudgmentField
        End Get
        Set
            Me.amendedJudgmentField = value
            Me.RaisePropertyChanged("AmendedJudgment")
        End Set
    End Property
    
    ''' <summary>
    ''' This key identifies the judgment and is written as an attribute on the judgment element.
    ''' Amended-judgment references elsewhere carry a key of the same positiveInteger form to point
    ''' back to a judgment.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property judgmentKey() As String
        Get
            Return Me.judgmentKeyField
        End Get
        Set
            ' A mapped attribute whose value is Nothing is left off the element, so an unset key
            ' produces no judgmentKey attribute.
            Me.judgmentKeyField = value
            Me.RaisePropertyChanged("judgmentKey")
        End Set
    End Property
    
End Class
