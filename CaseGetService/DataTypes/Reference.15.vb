' Defines XML-serializable data classes for one court schema namespace: judgment events, juvenile
' judgments with their condition sets and visitation grants, single conditions, and the party a
' custody award goes to. Each class keeps every value in a private field behind a property whose
' setter stores the value and then calls RaisePropertyChanged, which fires the
' INotifyPropertyChanged event so bound listeners see the change. XmlSerializer uses the
' XmlElement Order values to fix the element sequence. It uses the XmlInclude list on
' JudgmentEventType to accept the juvenile and family subtypes wherever the base type is declared.
' JuvenileJudgmentType declares no event of its own and reports changes through its base class's
' protected raiser.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://schemas.example/CourtXML/3")>  _
Partial Public Class JudgmentCustodyTypeAwardedTo
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds one object whose runtime type picks the element name XmlSerializer writes, as listed
    ''' on Item below. An object of neither listed type cannot be serialized, and Nothing writes no
    ''' element.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AwardedToPartyReference", GetType(JudgmentCustodyTypeAwardedToAwardedToPartyReference), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("AwardedToParty", GetType(PartyNameAddressPhoneEmailType), Order:=0)>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            ' On reading, the serializer assigns either a
            ' JudgmentCustodyTypeAwardedToAwardedToPartyReference (from AwardedToPartyReference)
            ' or a PartyNameAddressPhoneEmailType (from AwardedToParty), so callers must test the
            ' runtime type before casting.
            Me.itemField = value
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
    '''<summary>
    '''Occurs when a property value changes.
    '''</summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''Raises the PropertyChanged event.
    '''</summary>
    '''<param name="propertyName">Name of the property.</param>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the event's hidden backing delegate into a local first, so a handler removed on
        ' another thread between the Nothing test and the call cannot leave a null delegate to
        ' invoke.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and no notification is sent; the setter has
        ' already stored its value either way.
        If (Not (propertyChanged) Is Nothing) Then
            ' Sends the name string the setter passed in, so renaming a property also means
            ' renaming its literal, or listeners keep watching the old name.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://schemas.example/CourtXML/3")>  _
Partial Public Class JudgmentCustodyTypeAwardedToAwardedToPartyReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept as a String because XmlSerializer maps the schema's positiveInteger type to string.
    ''' Nothing here checks the text, so a value such as "0" is stored and written as given.
    ''' </summary>
    Private partyKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            ' Every assignment raises PropertyChanged, even when the new value equals the old one,
            ' as in all setters of these classes.
            Me.partyKeyField = value
            Me.RaisePropertyChanged("partyKey")
        End Set
    End Property
    
    '''<summary>
    '''Occurs when a property value changes.
    '''</summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''Raises the PropertyChanged event.
    '''</summary>
    '''<param name="propertyName">Name of the property.</param>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' The handlers run synchronously on the thread that called the setter, so the setter does
        ' not return until every listener has finished.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.example/CourtXML/3")>  _
Partial Public Class ConditionType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Has no matching Specified flag, so EffectiveDate is always written. An instance that never
    ''' had it set writes Date.MinValue rather than leaving the element out.
    ''' </summary>
    Private effectiveDateField As Date
    
    ''' <summary>
    ''' Written only while expirationDateFieldSpecified is True; otherwise the ExpirationDate
    ''' element is left out, whatever date this field holds.
    ''' </summary>
    Private expirationDateField As Date
    
    ''' <summary>
    ''' Follows XmlSerializer's Specified convention: the serializer sets it to True when it reads
    ''' an ExpirationDate element and checks it before writing. Code that sets ExpirationDate must
    ''' also set ExpirationDateSpecified, or the date is dropped on output.
    ''' </summary>
    Private expirationDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference field; while it is Nothing, no ConditionText element is written.
    ''' </summary>
    Private conditionTextField As ConditionAllTypeCodeTextType
    
    Private conditionCommentTextField As String
    
    Private conditionStatusField As StatusType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property EffectiveDate() As Date
        Get
            Return Me.effectiveDateField
        End Get
        Set
            ' DataType date makes the serializer write only the calendar day, so a value holding
            ' an afternoon time comes back at midnight of the same day after a round trip.
            Me.effectiveDateField = value
            Me.RaisePropertyChanged("EffectiveDate")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpirationDateSpecified() As Boolean
        Get
            Return Me.expirationDateFieldSpecified
        End Get
        Set
            ' Setting False does not clear expirationDateField, so setting True again later writes
            ' the earlier date once more.
            Me.expirationDateFieldSpecified = value
            Me.RaisePropertyChanged("ExpirationDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ConditionText() As ConditionAllTypeCodeTextType
        Get
            Return Me.conditionTextField
        End Get
        Set
            ' Every serialized element property of the class carries an Order value. XmlSerializer
            ' rejects a class where some element members have Order and others do not, so a new
            ' element property needs one too.
            Me.conditionTextField = value
            Me.RaisePropertyChanged("ConditionText")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<summary>
    '''Occurs when a property value changes.
    '''</summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''Raises the PropertyChanged event.
    '''</summary>
    '''<param name="propertyName">Name of the property.</param>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.example/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(JuvenileJudgmentType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FamilyJudgmentType))>  _
Partial Public Class JudgmentEventType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These members are common to every judgment event. XmlSerializer writes them before the
    ''' members of a subclass such as JuvenileJudgmentType, and a subclass's Order values count only
    ''' among its own members.
    ''' </summary>
    Private judgmentEventTypeTextField As String
    
    Private judgmentEventDateField As Date
    
    Private issuingJudgeField As JudicialOfficialType
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property JudgmentEventDate() As Date
        Get
            Return Me.judgmentEventDateField
        End Get
        Set
            ' Stored with its time part, but like the other date elements only the day survives
            ' serialization.
            Me.judgmentEventDateField = value
            Me.RaisePropertyChanged("JudgmentEventDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property IssuingJudge() As JudicialOfficialType
        Get
            Return Me.issuingJudgeField
        End Get
        Set
            ' Until assigned this stays Nothing, and no IssuingJudge element is written.
            Me.issuingJudgeField = value
            Me.RaisePropertyChanged("IssuingJudge")
        End Set
    End Property
    
    '''<summary>
    '''Occurs when a property value changes.
    '''</summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''Raises the PropertyChanged event.
    '''</summary>
    '''<param name="propertyName">Name of the property.</param>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Protected rather than Private so JuvenileJudgmentType's setters can use it; Visual Basic
        ' lets only the declaring class raise an event directly.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.example/CourtXML/3")>  _
Partial Public Class JuvenileJudgmentType
    Inherits JudgmentEventType
    
    ''' <summary>
    ''' Array fields map to repeated sibling elements named by their XmlElement attribute, with no
    ''' wrapping element. Nothing or an empty array writes none, and on reading the serializer
    ''' builds the array from the elements it finds.
    ''' </summary>
    Private finalPlacementField() As JuvenilePlacementType
    
    Private conditionSetField() As JuvenileJudgmentTypeConditionSet
    
    Private custodyField() As JudgmentCustodyType
    
    Private visitationField() As JuvenileJudgmentTypeVisitation
    
    Private judgmentSubjectField As JuvenileJudgmentTypeJudgmentSubject
    
    Private reimbursementField() As JuvenileJudgmentTypeReimbursement
    
    Private amendedJudgmentField As JuvenileJudgmentTypeAmendedJudgment
    
    ''' <summary>
    ''' Serialized as an attribute of the judgment element, so it lies outside the Order sequence;
    ''' like partyKey it is a string the code does not check.
    ''' </summary>
    Private judgmentKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("FinalPlacement", Order:=0)>  _
    Public Property FinalPlacement() As JuvenilePlacementType()
        Get
            Return Me.finalPlacementField
        End Get
        Set
            ' Replacing the array raises FinalPlacement, but changing an element inside the
            ' existing array does not, so listeners miss in-place edits; the same holds for every
            ' array property here.
            Me.finalPlacementField = value
            Me.RaisePropertyChanged("FinalPlacement")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Visitation", Order:=3)>  _
    Public Property Visitation() As JuvenileJudgmentTypeVisitation()
        Get
            Return Me.visitationField
        End Get
        Set
            Me.visitationField = value
            ' The raised name is the property name, not the XML element name, though the two
            ' coincide in this class.
            Me.RaisePropertyChanged("Visitation")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property AmendedJudgment() As JuvenileJudgmentTypeAmendedJudgment
        Get
            Return Me.amendedJudgmentField
        End Get
        Set
            Me.amendedJudgmentField = value
            ' Raised through JudgmentEventType's protected method, so subscribers attach to the
            ' one PropertyChanged event declared on the base class.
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
            Me.RaisePropertyChanged("judgmentKey")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://schemas.example/CourtXML/3")>  _
Partial Public Class JuvenileJudgmentTypeConditionSet
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Because of the Order values, all Condition elements are written first, then all
    ''' ConditionSubject elements, then at most one ConditionSetCommentText.
    ''' </summary>
    Private conditionField() As ConditionType
    
    Private conditionSubjectField() As ConditionSubjectType
    
    Private conditionSetCommentTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Condition", Order:=0)>  _
    Public Property Condition() As ConditionType()
        Get
            Return Me.conditionField
        End Get
        Set
            ' The setter keeps the caller's array reference; later edits made through that
            ' reference change this object without any notification.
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
    
    '''<summary>
    '''Occurs when a property value changes.
    '''</summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''Raises the PropertyChanged event.
    '''</summary>
    '''<param name="propertyName">Name of the property.</param>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://schemas.example/CourtXML/3")>  _
Partial Public Class JuvenileJudgmentTypeVisitation
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private visitationDescriptionTextField As String
    
    ''' <summary>
    ''' A single subject per visitation, written before the repeated GrantedTo elements.
    ''' </summary>
    Private visitationSubjectField As SubjectType
    
    ''' <summary>
    ''' GrantedTo elements sit between VisitationSubject and VisitationCommentText in written XML.
    ''' Nothing or an empty array writes no GrantedTo at all.
    ''' </summary>
    Private grantedToField() As JuvenileJudgmentTypeVisitationGrantedTo
    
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
    Public Property GrantedTo() As JuvenileJudgmentTypeVisitationGrantedTo()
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
    
    '''<summary>
    '''Occurs when a property value changes.
    '''</summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''Raises the PropertyChanged event.
    '''</summary>
    '''<param name="propertyName">Name of the property.</param>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same copy-then-test pattern as the other classes; each class declares its own event and
        ' raiser, so changing this one leaves the others untouched.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
