' Defines XML-serializable data classes for parts of a family judgment: condition sets, visitation
' grants, reimbursements and amended-judgment references. XmlSerializer maps them to and from
' elements in the single namespace named in each XmlType attribute. Each property has a private
' backing field, and every setter stores the value and then raises PropertyChanged with the
' property's name, including when XmlSerializer assigns values while reading. The Order values fix
' the element sequence when writing and the sequence expected when reading. Optional value-type
' elements are paired with an XmlIgnore'd ...Specified flag that the serializer checks before
' writing and sets after reading.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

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
    ''' Each array item is written as its own Condition element with no wrapping element; Nothing or
    ''' an empty array produces no Condition elements.
    ''' </summary>
    Private conditionField() As ConditionType
    
    ''' <summary>
    ''' Read and written only after every Condition element, because its Order is 1; a
    ''' ConditionSubject placed before a Condition in input breaks the expected sequence.
    ''' </summary>
    Private conditionSubjectField() As ConditionSubjectType
    
    ''' <summary>
    ''' Order 2 puts the comment after both repeated lists; Nothing omits the element.
    ''' </summary>
    Private conditionSetCommentTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Condition", Order:=0)>  _
    Public Property Condition() As ConditionType()
        Get
            Return Me.conditionField
        End Get
        Set
            ' Only the array reference is stored, so changing items inside the array raises no
            ' PropertyChanged; only assigning a new array does.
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
    ''' Raised by every setter after the field is written; when there are no subscribers, RaiseEvent
    ''' does nothing.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Takes the property name as a plain string, so renaming a property without updating the
    ''' literal in its setter makes listeners see the old name.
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
Partial Public Class FamilyJudgmentTypeVisitation
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written first (Order 0); Nothing omits the element.
    ''' </summary>
    Private visitationDescriptionTextField As String
    
    ''' <summary>
    ''' Single element, unlike GrantedTo, so at most one subject is held per visitation.
    ''' </summary>
    Private visitationSubjectField As SubjectType
    
    ''' <summary>
    ''' Each entry wraps either full party details or a party reference, and each is written as one
    ''' repeated GrantedTo element.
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
Partial Public Class FamilyJudgmentTypeVisitationGrantedTo
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds either a PartyNameAddressPhoneEmailType or a ...GrantedToPartyReferenceID. The
    ''' serializer chooses the element name, GrantedToParty or GrantedToPartyReferenceID, from the
    ''' runtime type of this value, and on read creates the type that matches the element it finds.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("GrantedToParty", GetType(PartyNameAddressPhoneEmailType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GrantedToPartyReferenceID", GetType(FamilyJudgmentTypeVisitationGrantedToGrantedToPartyReferenceID), Order:=0)>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            ' No type check happens here, so an object of any type outside the two declared ones
            ' is accepted and only fails when the instance is serialized.
            Me.itemField = value
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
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
Partial Public Class FamilyJudgmentTypeVisitationGrantedToGrantedToPartyReferenceID
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stored as text even though the schema type is positiveInteger, so no numeric conversion
    ''' happens in this class; Nothing omits the attribute.
    ''' </summary>
    Private partyKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            ' Written as an attribute on the GrantedToPartyReferenceID element, not as a child
            ' element, because of XmlAttribute.
            Me.partyKeyField = value
            Me.RaisePropertyChanged("partyKey")
        End Set
    End Property
    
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
Partial Public Class FamilyJudgmentTypeReimbursement
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Has no Specified companion, so StartDate is always written; left unset, it goes out as the
    ''' default Date value rather than being omitted.
    ''' </summary>
    Private startDateField As Date
    
    Private dueDateField As Date
    
    ''' <summary>
    ''' False by default, so DueDate is not written unless the caller also sets DueDateSpecified to
    ''' True. For example, DueDate set with the flag left False produces no DueDate element. On
    ''' read, the serializer sets the flag True when the element is present.
    ''' </summary>
    Private dueDateFieldSpecified As Boolean
    
    Private reimbursementTypeField As FamilyJudgmentTypeReimbursementReimbursementType
    
    Private obligorPayorField As FamilyJudgmentTypeReimbursementObligorPayor
    
    ''' <summary>
    ''' Plain text, unlike ObligorPayor, which carries structured name data and a partyKey.
    ''' </summary>
    Private obligeePayeeField As String
    
    ''' <summary>
    ''' Paired with amountFieldSpecified, which decides whether Amount is written at all. With
    ''' Amount 0 and the flag True, an element with value 0 is written; with the flag False, nothing
    ''' is written whatever the amount.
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
            ' The element is typed as date, so only the date part of this value is written, and
            ' any time of day is lost on a round trip.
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
            ' Setting DueDate does not set DueDateSpecified; both must be assigned for the value
            ' to be serialized.
            Me.dueDateField = value
            Me.RaisePropertyChanged("DueDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DueDateSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML; it only steers whether DueDate is emitted.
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
            ' Written after DueDate and before ObligorPayor because of Order 2.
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
            ' Nothing omits the ObligorPayor element.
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
            Me.amountField = value
            Me.RaisePropertyChanged("Amount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AmountSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML; the serializer matches it to Amount by its
            ' name suffix.
            Return Me.amountFieldSpecified
        End Get
        Set
            Me.amountFieldSpecified = value
            Me.RaisePropertyChanged("AmountSpecified")
        End Set
    End Property
    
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
Partial Public Class FamilyJudgmentTypeReimbursementObligorPayor
    Inherits PartyNameType
    
    ''' <summary>
    ''' Adds a partyKey attribute to the name content that this class inherits from PartyNameType.
    ''' </summary>
    Private partyKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            Me.partyKeyField = value
            ' Calls the RaisePropertyChanged inherited from PartyNameType, since this class
            ' declares neither that method nor its own PropertyChanged event.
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
    
    Private amendedReasonTextField As String
    
    ''' <summary>
    ''' Has no Specified flag, so AmendedDate is always written, and it carries only the date part.
    ''' </summary>
    Private amendedDateField As Date
    
    ''' <summary>
    ''' Points to the amended judgment by key instead of embedding it; Nothing omits the element.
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
            Me.judgmentReferenceField = value
            Me.RaisePropertyChanged("JudgmentReference")
        End Set
    End Property
    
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
Partial Public Class FamilyJudgmentTypeAmendedJudgmentJudgmentReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stored as text for a positiveInteger attribute; Nothing omits the attribute, leaving the
    ''' JudgmentReference element with no key.
    ''' </summary>
    Private judgmentKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property judgmentKey() As String
        Get
            Return Me.judgmentKeyField
        End Get
        Set
            ' The key is not checked here against any judgment; this class only carries it.
            Me.judgmentKeyField = value
            Me.RaisePropertyChanged("judgmentKey")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
