''' <summary>
''' Holds parts of a court judgment as classes that XmlSerializer maps to and from elements in the
''' CourtXML/3 namespace: an assignee party reference, the judgment's dates and inactive status,
''' award details, and custody with its subject and recipients. Every class keeps each value in a
''' private backing field. Each setter then raises PropertyChanged with the property's name, so
''' bound views or other listeners see every assignment. Child-element order on the wire comes from
''' each Order argument. Optional value-type elements are written only when their companion
''' Specified flag is True. Classes nest by reference; for example, JudgmentCustodyType holds a
''' SubjectType whose Item is one of two element types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardTypeAssigneeReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The key is held as text even though the attribute's schema type is positiveInteger, so this
    ''' class does no numeric check; a value of "12" is written as partyKey="12".
    ''' </summary>
    Private partyKeyField As String
    
    ''' <summary>
    ''' Written as an XML attribute rather than a child element; a Nothing value leaves the
    ''' attribute out.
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
    
    ''' <summary>
    ''' With no handlers attached, RaiseEvent does nothing. Setters call this on every assignment,
    ''' even when the value is unchanged, so listeners may see repeated notifications. It is
    ''' Protected so derived classes can raise the same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AnonymousType means the schema defines this type inline inside its parent element rather than as
''' a named type; the same holds for every class here marked that way.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardTypeDates
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' EnteredDate has no Specified companion, so it is always written; if never set, it goes out
    ''' as Date's default value, 0001-01-01.
    ''' </summary>
    Private enteredDateField As Date
    
    Private docketedDateField As Date
    
    ''' <summary>
    ''' Each Specified flag pairs with the value field before it. XmlSerializer writes that element
    ''' only when the flag is True, and it sets the flag to True when it reads the element.
    ''' Assigning the date alone leaves the flag unchanged, so callers must set both.
    ''' </summary>
    Private docketedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with docketedTimeFieldSpecified in the same way as the docketed date.
    ''' </summary>
    Private docketedTimeField As Date
    
    Private docketedTimeFieldSpecified As Boolean
    
    Private expiresDateField As Date
    
    Private expiresDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A reference type needs no Specified flag; Nothing omits the Inactive element entirely.
    ''' </summary>
    Private inactiveField As JudgmentAwardTypeDatesInactive
    
    Private satisfiedDateField As Date
    
    Private satisfiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order numbers fix the child-element sequence: EnteredDate, DocketedDate, DocketedTime,
    ''' ExpiresDate, Inactive, SatisfiedDate. Once any member of a class uses Order, every
    ''' serialized member of that class must use it too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property EnteredDate() As Date
        Get
            Return Me.enteredDateField
        End Get
        Set
            Me.enteredDateField = value
            Me.RaisePropertyChanged("EnteredDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property DocketedDate() As Date
        Get
            Return Me.docketedDateField
        End Get
        Set
            Me.docketedDateField = value
            Me.RaisePropertyChanged("DocketedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; it only decides whether DocketedDate is
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DocketedDateSpecified() As Boolean
        Get
            Return Me.docketedDateFieldSpecified
        End Get
        Set
            Me.docketedDateFieldSpecified = value
            Me.RaisePropertyChanged("DocketedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType time writes only the time-of-day part of the value, such as 14:30:00; any date
    ''' portion held in the Date is not written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=2)>  _
    Public Property DocketedTime() As Date
        Get
            Return Me.docketedTimeField
        End Get
        Set
            Me.docketedTimeField = value
            Me.RaisePropertyChanged("DocketedTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DocketedTimeSpecified() As Boolean
        Get
            Return Me.docketedTimeFieldSpecified
        End Get
        Set
            Me.docketedTimeFieldSpecified = value
            Me.RaisePropertyChanged("DocketedTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' With ExpiresDateSpecified left False, no ExpiresDate element is written even when this value
    ''' has been set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=3)>  _
    Public Property ExpiresDate() As Date
        Get
            Return Me.expiresDateField
        End Get
        Set
            Me.expiresDateField = value
            Me.RaisePropertyChanged("ExpiresDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpiresDateSpecified() As Boolean
        Get
            Return Me.expiresDateFieldSpecified
        End Get
        Set
            Me.expiresDateFieldSpecified = value
            Me.RaisePropertyChanged("ExpiresDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property Inactive() As JudgmentAwardTypeDatesInactive
        Get
            Return Me.inactiveField
        End Get
        Set
            Me.inactiveField = value
            Me.RaisePropertyChanged("Inactive")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same Specified rule, through SatisfiedDateSpecified below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)>  _
    Public Property SatisfiedDate() As Date
        Get
            Return Me.satisfiedDateField
        End Get
        Set
            Me.satisfiedDateField = value
            Me.RaisePropertyChanged("SatisfiedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SatisfiedDateSpecified() As Boolean
        Get
            Return Me.satisfiedDateFieldSpecified
        End Get
        Set
            Me.satisfiedDateFieldSpecified = value
            Me.RaisePropertyChanged("SatisfiedDateSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Reached through JudgmentAwardTypeDates.Inactive. InactiveDate has no Specified flag, so it is
''' always emitted whenever this object exists, and defaults to 0001-01-01 if never set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardTypeDatesInactive
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private inactiveDateField As Date
    
    ''' <summary>
    ''' Nothing omits the InactiveReasonText element.
    ''' </summary>
    Private inactiveReasonTextField As JudgmentInactiveReasonCodeTextType
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property InactiveDate() As Date
        Get
            Return Me.inactiveDateField
        End Get
        Set
            Me.inactiveDateField = value
            Me.RaisePropertyChanged("InactiveDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property InactiveReasonText() As JudgmentInactiveReasonCodeTextType
        Get
            Return Me.inactiveReasonTextField
        End Get
        Set
            Me.inactiveReasonTextField = value
            Me.RaisePropertyChanged("InactiveReasonText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries a monetary and a property award side by side; either may be Nothing, in which case its
''' element is left out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private monetaryField As MonetaryAwardType
    
    Private propertyField As PropertyAwardType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Monetary() As MonetaryAwardType
        Get
            Return Me.monetaryField
        End Get
        Set
            Me.monetaryField = value
            Me.RaisePropertyChanged("Monetary")
        End Set
    End Property
    
    ''' <summary>
    ''' Brackets are needed because Property is a Visual Basic keyword; the element name and the
    ''' change notification still use the plain name Property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property [Property]() As PropertyAwardType
        Get
            Return Me.propertyField
        End Get
        Set
            Me.propertyField = value
            Me.RaisePropertyChanged("Property")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Models an XML choice: the single Item slot holds whichever of two element types appears in the
''' document.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class SubjectType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private itemField As Object
    
    ''' <summary>
    ''' Both attributes share Order 0 and map a runtime type to an element name. A
    ''' ChildNonDelinquentType instance is written as ChildNonDelinquent, and a
    ''' SubjectTypePartyReference as PartyReference. Assigning any other type makes serialization
    ''' fail. On read, the element name picks which type is created.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ChildNonDelinquent", GetType(ChildNonDelinquentType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("PartyReference", GetType(SubjectTypePartyReference), Order:=0)>  _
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same shape as JudgmentAwardTypeAssigneeReference but a separate type, because it is the
''' anonymous type under SubjectType's PartyReference element.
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Written as CustodyDescriptionText, CustodySubject, any number of AwardedTo elements, then
''' CustodyCommentText.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentCustodyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing omits the element, while an empty string writes an empty CustodyDescriptionText
    ''' element; the same applies to custodyCommentTextField.
    ''' </summary>
    Private custodyDescriptionTextField As String
    
    ''' <summary>
    ''' Nothing leaves out CustodySubject.
    ''' </summary>
    Private custodySubjectField As SubjectType
    
    ''' <summary>
    ''' Each array entry becomes its own AwardedTo element directly under the parent, with no
    ''' wrapper element; Nothing or an empty array writes none.
    ''' </summary>
    Private awardedToField() As JudgmentCustodyTypeAwardedTo
    
    Private custodyCommentTextField As String
    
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
    ''' The setter fires only when the whole array is replaced; changing an element in place raises
    ''' no PropertyChanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AwardedTo", Order:=2)>  _
    Public Property AwardedTo() As JudgmentCustodyTypeAwardedTo()
        Get
            Return Me.awardedToField
        End Get
        Set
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
