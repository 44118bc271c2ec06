
' Defines XML-serializable data classes for judgment records (reimbursements, amended-judgment
' references, condition sets, visitation grants and party or judgment keys), which XmlSerializer
' maps to and from elements in one fixed namespace. The objects nest into a tree:
' FamilyJudgmentType holds arrays of condition sets, custody entries, visitations, subjects,
' reimbursements and awards, plus a single support object and a single amended-judgment object,
' and those hold the smaller reference types below them. Every property setter shown stores its
' value first and then raises PropertyChanged through RaisePropertyChanged, so a bound view sees
' each assignment. Optional Date and Double elements are written only when their paired Specified
' flag is true, and the Order values fix the element sequence the serializer reads and writes.
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JuvenileJudgmentTypeReimbursement
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' StartDate has no Specified companion, so it is written on every serialization; if it is
    ''' never assigned it keeps the Date default (year 1, January 1) and that date is emitted.
    ''' </summary>
    Private startDateField As Date
    
    ''' <summary>
    ''' Date is a value type and cannot be Nothing, so whether this element is present is tracked
    ''' separately in dueDateFieldSpecified.
    ''' </summary>
    Private dueDateField As Date
    
    ''' <summary>
    ''' The presence flag for DueDate: when False, the serializer omits the DueDate element even if
    ''' dueDateField holds a value, and deserialization sets it to True when the element is found.
    ''' </summary>
    Private dueDateFieldSpecified As Boolean
    
    Private reimbursementTypeField As JuvenileJudgmentTypeReimbursementReimbursementType
    
    ''' <summary>
    ''' Unlike the Date and Double fields, this reference field needs no Specified flag, because a
    ''' value of Nothing is enough to leave the ObligorPayor element out.
    ''' </summary>
    Private obligorPayorField As PartyNameType
    
    Private obligeePayeeField As String
    
    ''' <summary>
    ''' Double defaults to 0, which is indistinguishable from a real zero amount, so presence is
    ''' carried by amountFieldSpecified instead.
    ''' </summary>
    Private amountField As Double
    
    Private amountFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property StartDate() As Date
        Get
            Return Me.startDateField
        End Get
        Set
            ' The field is assigned before the notification, so a handler that reads StartDate
            ' inside the event already sees the new value; reversing the two lines would hand
            ' listeners the old one.
            Me.startDateField = value
            Me.RaisePropertyChanged("StartDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property DueDate() As Date
        Get
            Return Me.dueDateField
        End Get
        Set
            ' Setting DueDate does not touch DueDateSpecified; a caller who assigns a due date
            ' must also set DueDateSpecified to True, or the date is silently dropped from the
            ' XML.
            Me.dueDateField = value
            Me.RaisePropertyChanged("DueDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DueDateSpecified() As Boolean
        Get
            Return Me.dueDateFieldSpecified
        End Get
        Set
            ' XmlIgnore keeps this flag out of the XML itself; the serializer reads it only to
            ' decide whether DueDate is emitted, by the XxxSpecified naming convention.
            Me.dueDateFieldSpecified = value
            Me.RaisePropertyChanged("DueDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property Amount() As Double
        Get
            Return Me.amountField
        End Get
        Set
            ' For example, assigning 125.5 while AmountSpecified is still False stores and
            ' announces 125.5, but the written XML contains no Amount element at all.
            Me.amountField = value
            Me.RaisePropertyChanged("Amount")
        End Set
    End Property
    
    '''<remarks/>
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
    ''' VB creates a hidden PropertyChangedEvent backing field for this event; RaisePropertyChanged
    ''' reads that field directly to get the current subscriber list.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by every setter in this class with the property's own name as a literal, so renaming
    ''' a property without changing its string leaves listeners watching a name that no longer
    ''' fires.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied to a local first, so a handler removed on another thread between
        ' the check and the call cannot leave a Nothing delegate to invoke.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and the notification is skipped, so setters
        ' work the same on objects that nobody observes.
        If (Not (handler) Is Nothing) Then
            ' The sender passed is this instance and the event args carry only the property name;
            ' old and new values are not included, so listeners must read the property again.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JuvenileJudgmentTypeAmendedJudgment
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Plain string element at Order 0; Nothing leaves it out of the output, while an empty string
    ''' is still written as an empty element.
    ''' </summary>
    Private amendedReasonTextField As String
    
    ''' <summary>
    ''' AmendedDate has no Specified flag, so it is always serialized; DataType "date" makes the
    ''' serializer write only the calendar date and drop the time part.
    ''' </summary>
    Private amendedDateField As Date
    
    ''' <summary>
    ''' Points to the amended judgment by key through a small wrapper object that carries one
    ''' attribute, rather than holding the whole judgment.
    ''' </summary>
    Private judgmentReferenceField As JuvenileJudgmentTypeAmendedJudgmentJudgmentReference
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property AmendedReasonText() As String
        Get
            Return Me.amendedReasonTextField
        End Get
        Set
            Me.amendedReasonTextField = value
            ' The notification fires even when the new text equals the old one, because the setter
            ' makes no comparison before raising.
            Me.RaisePropertyChanged("AmendedReasonText")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    ''' Each of these nested classes declares its own PropertyChanged event; subscribing to a parent
    ''' object does not forward changes made inside this object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same local-copy-then-invoke pattern as the other classes; it is repeated per class because
    ''' each of them inherits only Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JuvenileJudgmentTypeAmendedJudgmentJudgmentReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized as an XML attribute rather than a child element; the value is held as text, so
    ''' nothing in this class checks that it is a positive integer.
    ''' </summary>
    Private judgmentKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property judgmentKey() As String
        Get
            ' A Nothing value here leaves the judgmentKey attribute out when the object is
            ' written.
            Return Me.judgmentKeyField
        End Get
        Set
            ' Changing the key only changes which judgment this reference names; no lookup or
            ' consistency check against any other object happens here.
            Me.judgmentKeyField = value
            Me.RaisePropertyChanged("judgmentKey")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Raised with the lowercase name "judgmentKey" to match the property exactly as it is
            ' declared.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class FamilyJudgmentType
    Inherits JudgmentEventType
    
    ''' <summary>
    ''' Arrays map to repeated ConditionSet elements with no wrapper element around them; a Nothing
    ''' array produces no elements and an empty array also writes none.
    ''' </summary>
    Private conditionSetField() As FamilyJudgmentTypeConditionSet
    
    ''' <summary>
    ''' The element types of this array and of awardField and supportField come from the base-level
    ''' judgment types, not from nested classes of this one.
    ''' </summary>
    Private custodyField() As JudgmentCustodyType
    
    Private visitationField() As FamilyJudgmentTypeVisitation
    
    Private judgmentSubjectField() As PartyNameAddressPhoneEmailType
    
    Private reimbursementField() As FamilyJudgmentTypeReimbursement
    
    Private awardField() As JudgmentAwardType
    
    ''' <summary>
    ''' Single optional support element at Order 6; a value of Nothing omits it.
    ''' </summary>
    Private supportField As JudgmentSupportType
    
    ''' <summary>
    ''' Holds the family variant of the amended-judgment record, which is structurally the same as
    ''' the juvenile one but is a separate class bound to a different parent.
    ''' </summary>
    Private amendedJudgmentField As FamilyJudgmentTypeAmendedJudgment
    
    ''' <summary>
    ''' The same attribute as the reference types carry, written on the FamilyJudgmentType element
    ''' itself.
    ''' </summary>
    Private judgmentKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ConditionSet", Order:=0)>  _
    Public Property ConditionSet() As FamilyJudgmentTypeConditionSet()
        Get
            Return Me.conditionSetField
        End Get
        Set
            ' The setter replaces the whole array reference; writing to an element of the existing
            ' array, such as ConditionSet(0) = x, raises no PropertyChanged, because this setter
            ' never runs.
            Me.conditionSetField = value
            ' RaisePropertyChanged and the event are not declared in this class, so these calls go
            ' to the versions inherited from JudgmentEventType.
            Me.RaisePropertyChanged("ConditionSet")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Award", Order:=5)>  _
    Public Property Award() As JudgmentAwardType()
        Get
            Return Me.awardField
        End Get
        Set
            Me.awardField = value
            ' Order values 0 through 7 must stay unique and cover every element of this class,
            ' because the serializer emits and expects child elements in exactly this sequence.
            Me.RaisePropertyChanged("Award")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property judgmentKey() As String
        Get
            Return Me.judgmentKeyField
        End Get
        Set
            Me.judgmentKeyField = value
            ' Notifies with "judgmentKey", the same name a base-class property would use, so a
            ' listener cannot tell from the name alone which level of the object changed.
            Me.RaisePropertyChanged("judgmentKey")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class FamilyJudgmentTypeConditionSet
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Repeated Condition elements written first; conditions and their subjects are kept in two
    ''' separate arrays, and nothing here pairs them by index.
    ''' </summary>
    Private conditionField() As ConditionType
    
    ''' <summary>
    ''' Written after all Condition elements because of Order 1, regardless of the order in which
    ''' the properties were assigned.
    ''' </summary>
    Private conditionSubjectField() As ConditionSubjectType
    
    ''' <summary>
    ''' Optional free-text comment for the whole set, placed last at Order 2.
    ''' </summary>
    Private conditionSetCommentTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Condition", Order:=0)>  _
    Public Property Condition() As ConditionType()
        Get
            Return Me.conditionField
        End Get
        Set
            ' Assigning Nothing clears every condition at once and still raises the notification.
            Me.conditionField = value
            Me.RaisePropertyChanged("Condition")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ConditionSubject", Order:=1)>  _
    Public Property ConditionSubject() As ConditionSubjectType()
        Get
            Return Me.conditionSubjectField
        End Get
        Set
            Me.conditionSubjectField = value
            Me.RaisePropertyChanged("ConditionSubject")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ConditionSetCommentText() As String
        Get
            Return Me.conditionSetCommentTextField
        End Get
        Set
            Me.conditionSetCommentTextField = value
            Me.RaisePropertyChanged("ConditionSetCommentText")
        End Set
    End Property
    
    ''' <summary>
    ''' An event separate from the one on FamilyJudgmentType; a change here is not reported through
    ''' the parent judgment's event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class FamilyJudgmentTypeVisitation
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Description text precedes the subject and grantees in the XML because of Order 0.
    ''' </summary>
    Private visitationDescriptionTextField As String
    
    ''' <summary>
    ''' A single subject object; Nothing leaves the VisitationSubject element out.
    ''' </summary>
    Private visitationSubjectField As SubjectType
    
    ''' <summary>
    ''' Each entry of this array wraps one grantee, which is either a key reference or full party
    ''' details.
    ''' </summary>
    Private grantedToField() As FamilyJudgmentTypeVisitationGrantedTo
    
    Private visitationCommentTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property VisitationDescriptionText() As String
        Get
            Return Me.visitationDescriptionTextField
        End Get
        Set
            Me.visitationDescriptionTextField = value
            Me.RaisePropertyChanged("VisitationDescriptionText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property VisitationSubject() As SubjectType
        Get
            Return Me.visitationSubjectField
        End Get
        Set
            Me.visitationSubjectField = value
            Me.RaisePropertyChanged("VisitationSubject")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("GrantedTo", Order:=2)>  _
    Public Property GrantedTo() As FamilyJudgmentTypeVisitationGrantedTo()
        Get
            Return Me.grantedToField
        End Get
        Set
            ' Replacing the array raises one notification for the whole collection; edits inside
            ' the existing GrantedTo entries are reported only by those entries' own events.
            Me.grantedToField = value
            Me.RaisePropertyChanged("GrantedTo")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property VisitationCommentText() As String
        Get
            Return Me.visitationCommentTextField
        End Get
        Set
            Me.visitationCommentTextField = value
            Me.RaisePropertyChanged("VisitationCommentText")
        End Set
    End Property
    
    ''' <summary>
    ''' Each visitation instance notifies on its own; the parent FamilyJudgmentType learns of a
    ''' change only if the whole Visitation array is reassigned.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class FamilyJudgmentTypeVisitationGrantedTo
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Typed as Object because the element is a choice between two shapes; the runtime type of the
    ''' stored value decides which element name is used.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("GrantedToPartyReferenceID", GetType(FamilyJudgmentTypeVisitationGrantedToGrantedToPartyReferenceID), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GrantedToParty", GetType(PartyNameAddressPhoneEmailType), Order:=0)>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            ' The setter accepts any object, but only the two types named in the attributes above
            ' can be serialized; storing anything else fails when the XML is written, not when it
            ' is assigned.
            Me.itemField = Value
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class FamilyJudgmentTypeVisitationGrantedToGrantedToPartyReferenceID
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A key that points at a party described elsewhere in the document instead of repeating its
    ''' details; it is written as an attribute and held as text.
    ''' </summary>
    Private partyKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            ' No check is made that the key matches an existing party.
            Me.partyKeyField = value
            Me.RaisePropertyChanged("partyKey")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class FamilyJudgmentTypeReimbursement
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same layout and Specified rules as the juvenile reimbursement class; only the
    ''' ReimbursementType and ObligorPayor field types differ.
    ''' </summary>
    Private startDateField As Date
    
    Private dueDateField As Date
    
    ''' <summary>
    ''' Must be set to True together with DueDate, or the due date is not written.
    ''' </summary>
    Private dueDateFieldSpecified As Boolean
    
    Private reimbursementTypeField As FamilyJudgmentTypeReimbursementReimbursementType
    
    ''' <summary>
    ''' The payor type here is a subclass of PartyNameType that adds a partyKey attribute, so the
    ''' payor can carry both a name and a key reference.
    ''' </summary>
    Private obligorPayorField As FamilyJudgmentTypeReimbursementObligorPayor
    
    Private obligeePayeeField As String
    
    Private amountField As Double
    
    ''' <summary>
    ''' Governs whether Amount is emitted; deserialization sets it to True only when an Amount
    ''' element is present.
    ''' </summary>
    Private amountFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property StartDate() As Date
        Get
            Return Me.startDateField
        End Get
        Set
            ' As in the other classes, the field is stored before listeners are told, so a handler
            ' reads the new date.
            Me.startDateField = value
            Me.RaisePropertyChanged("StartDate")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ReimbursementType() As FamilyJudgmentTypeReimbursementReimbursementType
        Get
            Return Me.reimbursementTypeField
        End Get
        Set
            Me.reimbursementTypeField = value
            Me.RaisePropertyChanged("ReimbursementType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ObligorPayor() As FamilyJudgmentTypeReimbursementObligorPayor
        Get
            Return Me.obligorPayorField
        End Get
        Set
            Me.obligorPayorField = value
            Me.RaisePropertyChanged("ObligorPayor")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property Amount() As Double
        Get
            Return Me.amountField
        End Get
        Set
            ' Any Double is accepted here, including zero or a negative value; no range check is
            ' made before it is stored and announced.
            Me.amountField = value
            Me.RaisePropertyChanged("Amount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AmountSpecified() As Boolean
        Get
            Return Me.amountFieldSpecified
        End Get
        Set
            ' Turning this flag off hides the amount from the XML without clearing amountField, so
            ' a later True brings the old value back out.
            Me.amountFieldSpecified = value
            Me.RaisePropertyChanged("AmountSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class FamilyJudgmentTypeReimbursementObligorPayor
    Inherits PartyNameType
    
    ''' <summary>
    ''' Adds one attribute to the inherited name elements; the serializer writes base-class members
    ''' first and then this attribute on the same ObligorPayor element.
    ''' </summary>
    Private partyKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            ' RaisePropertyChanged is not declared in this class, so this call uses the one
            ' inherited from PartyNameType and reports through that class's event.
            Me.partyKeyField = value
            Me.RaisePropertyChanged("partyKey")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class FamilyJudgmentTypeAmendedJudgment
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The family counterpart of the juvenile amended-judgment class, with the same three elements
    ''' in the same order.
    ''' </summary>
    Private amendedReasonTextField As String
    
    ''' <summary>
    ''' Always serialized because it has no Specified flag; an unset value writes the Date default
    ''' instead of being omitted.
    ''' </summary>
    Private amendedDateField As Date
    
    ''' <summary>
    ''' Nothing here omits the JudgmentReference element, leaving the amendment with no key to the
    ''' judgment it amends.
    ''' </summary>
    Private judgmentReferenceField As FamilyJudgmentTypeAmendedJudgmentJudgmentReference
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property JudgmentReference() As FamilyJudgmentTypeAmendedJudgmentJudgmentReference
        Get
            Return Me.judgmentReferenceField
        End Get
        Set
            ' Replacing the reference object raises a notification here, but later changes to its
            ' judgmentKey raise only on the reference object itself.
            Me.judgmentReferenceField = value
            Me.RaisePropertyChanged("JudgmentReference")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class FamilyJudgmentTypeAmendedJudgmentJudgmentReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Text carried as a positiveInteger-typed attribute; the same shape as the juvenile judgment
    ''' reference, but kept as a separate class so each parent type has its own nested type.
    ''' </summary>
    Private judgmentKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property judgmentKey() As String
        Get
            Return Me.judgmentKeyField
        End Get
        Set
            ' The key is stored as given, so leading zeros or whitespace in the string are written
            ' out unchanged.
            Me.judgmentKeyField = value
            Me.RaisePropertyChanged("judgmentKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners on the parent amended-judgment object are not told when this key changes; they
    ''' must subscribe here as well.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' As in every class with its own handler, a Nothing check on the copied delegate makes
            ' raising with no subscribers a no-op.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
