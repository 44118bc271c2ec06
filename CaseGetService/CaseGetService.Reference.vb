' Defines XML-serializable data classes for judgment records: a judgment event base class, a
' juvenile judgment that extends it, and the custody, visitation, condition, subject and
' party-reference types those judgments contain. XmlSerializer reads and writes them through their
' public properties, with Order values fixing element sequence and attribute markers mapping keys
' onto XML attributes. Each class implements or inherits INotifyPropertyChanged in the same way:
' every setter stores the new value and then raises PropertyChanged with the property's own name.
' JuvenileJudgmentType has no event of its own and notifies through the protected helper it
' inherits from JudgmentEventType.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization



''' <summary>
''' AnonymousType means XmlSerializer treats this as an inline type with no schema type name of its
''' own; the class carries only a party key attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class SubjectTypePartyReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private partyKeyField As String
    
    ''' <summary>
    ''' The key is held as a String even though its XML type is positiveInteger, and the setter does
    ''' no range or format check, so input such as "0" or "-3" reaches the serializer unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            ' The field is assigned before notifying so that a handler reading partyKey sees the
            ' new value; there is no equality check, so assigning the same key again still raises
            ' the event.
            Me.partyKeyField = value
            ' The name passed here is a literal that must match the property name, because binding
            ' clients compare it by string; renaming the property without this literal leaves
            ' listeners refreshing nothing.
            Me.RaisePropertyChanged("partyKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Visual Basic backs this event with a hidden PropertyChangedEvent delegate field, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate into a local before testing it means a handler removed on another
        ' thread between the test and the call cannot turn the invocation into a null dereference.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and the method returns without doing
        ' anything.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' A named XML type for one custody award: what it describes, whom it concerns, any number of
''' recipients, and a free-text comment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentCustodyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private custodyDescriptionTextField As String
    
    Private custodySubjectField As SubjectType
    
    ''' <summary>
    ''' Stays Nothing until assigned or until at least one AwardedTo element is read, so consumers
    ''' must handle Nothing as well as an empty array.
    ''' </summary>
    Private awardedToField() As JudgmentCustodyTypeAwardedTo
    
    Private custodyCommentTextField As String
    
    ''' <summary>
    ''' XmlSerializer requires that once any element member of a type has an Order, all of them do;
    ''' here 0 to 3 give description, subject, recipients and comment as the sequence both written
    ''' and expected on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CustodyDescriptionText() As String
        Get
            Return Me.custodyDescriptionTextField
        End Get
        Set
            Me.custodyDescriptionTextField = value
            Me.RaisePropertyChanged("CustodyDescriptionText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CustodySubject() As SubjectType
        Get
            Return Me.custodySubjectField
        End Get
        Set
            Me.custodySubjectField = value
            Me.RaisePropertyChanged("CustodySubject")
        End Set
    End Property
    
    ''' <summary>
    ''' Each array entry becomes its own AwardedTo element directly under the custody element, with
    ''' no wrapping element; for example, two entries produce two sibling AwardedTo elements, and a
    ''' Nothing or empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AwardedTo", Order:=2)>  _
    Public Property AwardedTo() As JudgmentCustodyTypeAwardedTo()
        Get
            Return Me.awardedToField
        End Get
        Set
            ' Only replacing the array reference raises the event; changing an entry of the
            ' existing array in place notifies no one.
            Me.awardedToField = value
            Me.RaisePropertyChanged("AwardedTo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property CustodyCommentText() As String
        Get
            Return Me.custodyCommentTextField
        End Get
        Set
            Me.custodyCommentTextField = value
            Me.RaisePropertyChanged("CustodyCommentText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Wraps a single choice between a full party record and a reference to a party by key, so one
''' custody recipient is given in exactly one of the two forms.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentCustodyTypeAwardedTo
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds whichever of the two allowed types was assigned or read; its runtime type decides
    ''' which element name is written.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' Both choices share Order 0 because they fill the same slot: a PartyNameAddressPhoneEmailType
    ''' value is written as AwardedToParty and a reference value as AwardedToPartyReference, while a
    ''' value of any other type makes XmlSerializer throw InvalidOperationException. On read, the
    ''' element name found selects the type created.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AwardedToParty", GetType(PartyNameAddressPhoneEmailType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("AwardedToPartyReference", GetType(JudgmentCustodyTypeAwardedToAwardedToPartyReference), Order:=0)>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Carries only a party key, used in place of the full party record when the recipient is
''' identified by reference.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentCustodyTypeAwardedToAwardedToPartyReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private partyKeyField As String
    
    ''' <summary>
    ''' Like the other party keys in this file, the value is an unchecked String under a
    ''' positiveInteger attribute type.
    ''' </summary>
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One condition attached to a judgment, with effective and optional expiration dates, the
''' condition text, a comment and a status.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ConditionType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' EffectiveDate has no Specified companion, so it is always written; an instance whose date
    ''' was never set writes Date's default value.
    ''' </summary>
    Private effectiveDateField As Date
    
    Private expirationDateField As Date
    
    ''' <summary>
    ''' Companion flag read by XmlSerializer by naming convention to decide whether ExpirationDate
    ''' appears in the output.
    ''' </summary>
    Private expirationDateFieldSpecified As Boolean
    
    Private conditionTextField As ConditionAllTypeCodeTextType
    
    Private conditionCommentTextField As String
    
    Private conditionStatusField As StatusType
    
    ''' <summary>
    ''' DataType date writes only the calendar date and drops the time of day, so a value set with a
    ''' time of 14:30 reads back with the time at midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property EffectiveDate() As Date
        Get
            Return Me.effectiveDateField
        End Get
        Set
            Me.effectiveDateField = value
            Me.RaisePropertyChanged("EffectiveDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Written only while ExpirationDateSpecified is True; setting this property alone does not set
    ''' that flag, so a caller must set both or the expiration is silently left out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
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
    ''' XmlIgnore keeps the flag out of the XML itself; on read the serializer sets it True only
    ''' when an ExpirationDate element is present, otherwise it stays False.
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ConditionText() As ConditionAllTypeCodeTextType
        Get
            Return Me.conditionTextField
        End Get
        Set
            Me.conditionTextField = value
            Me.RaisePropertyChanged("ConditionText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ConditionCommentText() As String
        Get
            Return Me.conditionCommentTextField
        End Get
        Set
            Me.conditionCommentTextField = value
            Me.RaisePropertyChanged("ConditionCommentText")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 4 makes the status the last element of a condition.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property ConditionStatus() As StatusType
        Get
            Return Me.conditionStatusField
        End Get
        Set
            Me.conditionStatusField = value
            Me.RaisePropertyChanged("ConditionStatus")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' XmlInclude lets the serializer accept FamilyJudgmentType and JuvenileJudgmentType instances
''' wherever this base type is declared, writing an xsi:type marker for them and using that marker
''' on read to choose which subclass to create.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FamilyJudgmentType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(JuvenileJudgmentType))>  _
Public Class JudgmentEventType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private judgmentEventTypeTextField As String
    
    Private judgmentEventDateField As Date
    
    ''' <summary>
    ''' Third element of every judgment event, after the event text and its date.
    ''' </summary>
    Private issuingJudgeField As JudicialOfficialType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property JudgmentEventTypeText() As String
        Get
            Return Me.judgmentEventTypeTextField
        End Get
        Set
            Me.judgmentEventTypeTextField = value
            Me.RaisePropertyChanged("JudgmentEventTypeText")
        End Set
    End Property
    
    ''' <summary>
    ''' As with condition dates, only the date part is written, and with no Specified companion the
    ''' element is always present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property JudgmentEventDate() As Date
        Get
            Return Me.judgmentEventDateField
        End Get
        Set
            Me.judgmentEventDateField = value
            Me.RaisePropertyChanged("JudgmentEventDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property IssuingJudge() As JudicialOfficialType
        Get
            Return Me.issuingJudgeField
        End Get
        Set
            Me.issuingJudgeField = value
            Me.RaisePropertyChanged("IssuingJudge")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that subclasses such as JuvenileJudgmentType raise their own property names
    ''' through this class's single event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Extends the judgment event with the juvenile-specific content; XmlSerializer writes the
''' inherited event text, date and judge first, then these members in their own Order sequence
''' starting again at 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenileJudgmentType
    Inherits JudgmentEventType
    
    ''' <summary>
    ''' The repeating parts of the judgment are arrays that remain Nothing when no matching elements
    ''' were read or assigned.
    ''' </summary>
    Private finalPlacementField() As JuvenilePlacementType
    
    Private conditionSetField() As JuvenileJudgmentTypeConditionSet
    
    Private custodyField() As JudgmentCustodyType
    
    Private visitationField() As JuvenileJudgmentTypeVisitation
    
    Private judgmentSubjectField As JuvenileJudgmentTypeJudgmentSubject
    
    Private reimbursementField() As JuvenileJudgmentTypeReimbursement
    
    Private amendedJudgmentField As JuvenileJudgmentTypeAmendedJudgment
    
    Private judgmentKeyField As String
    
    ''' <summary>
    ''' Each placement is written as a separate FinalPlacement element directly under the judgment,
    ''' with no wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("FinalPlacement", Order:=0)>  _
    Public Property FinalPlacement() As JuvenilePlacementType()
        Get
            Return Me.finalPlacementField
        End Get
        Set
            Me.finalPlacementField = value
            ' Notification goes through the inherited RaisePropertyChanged, so subscribers to the
            ' base class event also receive these subclass property names.
            Me.RaisePropertyChanged("FinalPlacement")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ConditionSet", Order:=1)>  _
    Public Property ConditionSet() As JuvenileJudgmentTypeConditionSet()
        Get
            Return Me.conditionSetField
        End Get
        Set
            Me.conditionSetField = value
            Me.RaisePropertyChanged("ConditionSet")
        End Set
    End Property
    
    ''' <summary>
    ''' Reuses JudgmentCustodyType, so custody entries here have the same four-element shape as
    ''' custody awards elsewhere in the schema.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Custody", Order:=2)>  _
    Public Property Custody() As JudgmentCustodyType()
        Get
            Return Me.custodyField
        End Get
        Set
            Me.custodyField = value
            Me.RaisePropertyChanged("Custody")
        End Set
    End Property
    
    ''' <summary>
    ''' Visitation entries mirror the custody structure, with GrantedTo recipients in place of
    ''' AwardedTo.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Visitation", Order:=3)>  _
    Public Property Visitation() As JuvenileJudgmentTypeVisitation()
        Get
            Return Me.visitationField
        End Get
        Set
            Me.visitationField = value
            Me.RaisePropertyChanged("Visitation")
        End Set
    End Property
    
    ''' <summary>
    ''' A single optional element; a Nothing value is omitted from the output rather than written
    ''' empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property JudgmentSubject() As JuvenileJudgmentTypeJudgmentSubject
        Get
            Return Me.judgmentSubjectField
        End Get
        Set
            Me.judgmentSubjectField = value
            Me.RaisePropertyChanged("JudgmentSubject")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Reimbursement", Order:=5)>  _
    Public Property Reimbursement() As JuvenileJudgmentTypeReimbursement()
        Get
            Return Me.reimbursementField
        End Get
        Set
            Me.reimbursementField = value
            Me.RaisePropertyChanged("Reimbursement")
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of the juvenile judgment; Nothing leaves it out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property AmendedJudgment() As JuvenileJudgmentTypeAmendedJudgment
        Get
            Return Me.amendedJudgmentField
        End Get
        Set
            Me.amendedJudgmentField = value
            Me.RaisePropertyChanged("AmendedJudgment")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute of the judgment element, so Order does not apply; like the party
    ''' keys, it is an unchecked String typed as positiveInteger.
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
End Class

''' <summary>
''' Groups conditions with the subjects they apply to and one comment, so several conditions can
''' share the same set of subjects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenileJudgmentTypeConditionSet
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private conditionField() As ConditionType
    
    Private conditionSubjectField() As ConditionSubjectType
    
    Private conditionSetCommentTextField As String
    
    ''' <summary>
    ''' Conditions and subjects are flat repeated elements; all Condition elements come before all
    ''' ConditionSubject elements because of their Order values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Condition", Order:=0)>  _
    Public Property Condition() As ConditionType()
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
            Me.RaisePropertyChanged("Condition")
        End Set
    End Property
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One visitation grant: a description, whom it concerns, any number of recipients and a comment,
''' in that element order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenileJudgmentTypeVisitation
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private visitationDescriptionTextField As String
    
    Private visitationSubjectField As SubjectType
    
    Private grantedToField() As JuvenileJudgmentTypeVisitationGrantedTo
    
    Private visitationCommentTextField As String
    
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
    
    ''' <summary>
    ''' Each recipient is written as its own GrantedTo element; a Nothing array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("GrantedTo", Order:=2)>  _
    Public Property GrantedTo() As JuvenileJudgmentTypeVisitationGrantedTo()
        Get
            Return Me.grantedToField
        End Get
        Set
            Me.grantedToField = value
            Me.RaisePropertyChanged("GrantedTo")
        End Set
    End Property
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Holds one visitation recipient, either as a full party record or as a reference by key, never
''' both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenileJudgmentTypeVisitationGrantedTo
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private itemField As Object
    
    ''' <summary>
    ''' A PartyNameAddressPhoneEmailType value is written as GrantedToParty and a reference value as
    ''' GrantedToPartyReferenceID; any other runtime type makes serialization throw
    ''' InvalidOperationException, and on read the element name picks the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("GrantedToParty", GetType(PartyNameAddressPhoneEmailType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GrantedToPartyReferenceID", GetType(JuvenileJudgmentTypeVisitationGrantedToGrantedToPartyReferenceID), Order:=0)>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Key-only reference used in place of a full party record for a visitation recipient.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenileJudgmentTypeVisitationGrantedToGrantedToPartyReferenceID
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Names whom the juvenile judgment concerns: children and the parents, guardians or custodians
''' involved, as two separate repeated lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenileJudgmentTypeJudgmentSubject
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private childNonDelinquentField() As ChildNonDelinquentType
    
    Private parentGuardianCustodianField() As ParentGuardianCustodianType
    
    ''' <summary>
    ''' All ChildNonDelinquent elements are written before any ParentGuardianCustodian element;
    ''' either array may be Nothing, in which case that group is simply absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ChildNonDelinquent", Order:=0)>  _
    Public Property ChildNonDelinquent() As ChildNonDelinquentType()
        Get
            Return Me.childNonDelinquentField
        End Get
        Set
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same local-copy pattern as the other classes: the delegate is read once so a concurrent
        ' unsubscribe cannot leave a Nothing delegate to be invoked.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
