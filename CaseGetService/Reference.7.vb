' Defines data classes that XmlSerializer maps to and from XML elements describing a judgment
' award: its parties, its dates, its monetary or property details, and a subject that is either a
' party reference or a child record. Each class keeps one private field per element or attribute.
' Each field is exposed through a property whose setter stores the value and then raises
' PropertyChanged with that property's name, so bound listeners refresh. Nesting runs from
' JudgmentAwardType into JudgmentAwardTypeDates and JudgmentAwardTypeDetails, and from there down
' to MonetaryAwardType with its balance and interest-stay parts. Optional value-typed members are
' paired with a Specified flag that decides whether the member appears in the XML at all.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Serialized as a named XML type. Every element member carries an explicit Order, and
''' XmlSerializer requires Order on all element members of a class once any one has it. A new member
''' must therefore get the next Order number, or serialization of the class fails.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class MonetaryAwardType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Object-typed, so the content type of this element isn't fixed. On writing, the serializer
    ''' tags the value with xsi:type taken from its runtime type. On reading an element without
    ''' xsi:type, it can yield raw XML nodes instead of a number, so check the runtime type before
    ''' doing arithmetic.
    ''' </summary>
    Private originalPrincipalDueAmountField As Object
    
    Private currentPrincipalDueAmountField As Object
    
    Private currentCostsDueAmountField As Object
    
    Private currentInterestDueAmountField As Object
    
    ''' <summary>
    ''' Holds either a numeric amount or a coded text. MonetaryAwardTypeCurrentBalance decides which
    ''' one from the runtime type of its Item.
    ''' </summary>
    Private currentBalanceField As MonetaryAwardTypeCurrentBalance
    
    ''' <summary>
    ''' Also Object-typed, so the same runtime-type rules as the amount fields apply: a String
    ''' stored here is written tagged as a string.
    ''' </summary>
    Private interestRateTypeTextField As Object
    
    Private interestStayField As MonetaryAwardTypeInterestStay
    
    ''' <summary>
    ''' Orders 0 to 6 fix the sequence in which these elements are written and expected on reading.
    ''' Renumbering them changes the XML that the other side receives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property OriginalPrincipalDueAmount() As Object
        Get
            Return Me.originalPrincipalDueAmountField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads the property
            ' sees the new value. No equality check is made: assigning the same value again still
            ' raises PropertyChanged, and the deserializer raises it once for each element it
            ' reads.
            Me.originalPrincipalDueAmountField = value
            Me.RaisePropertyChanged("OriginalPrincipalDueAmount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CurrentPrincipalDueAmount() As Object
        Get
            Return Me.currentPrincipalDueAmountField
        End Get
        Set
            Me.currentPrincipalDueAmountField = value
            Me.RaisePropertyChanged("CurrentPrincipalDueAmount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property CurrentCostsDueAmount() As Object
        Get
            Return Me.currentCostsDueAmountField
        End Get
        Set
            Me.currentCostsDueAmountField = value
            Me.RaisePropertyChanged("CurrentCostsDueAmount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property CurrentInterestDueAmount() As Object
        Get
            Return Me.currentInterestDueAmountField
        End Get
        Set
            Me.currentInterestDueAmountField = value
            Me.RaisePropertyChanged("CurrentInterestDueAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing balance leaves the CurrentBalance element out entirely, because reference-typed
    ''' elements are skipped when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property CurrentBalance() As MonetaryAwardTypeCurrentBalance
        Get
            Return Me.currentBalanceField
        End Get
        Set
            Me.currentBalanceField = value
            Me.RaisePropertyChanged("CurrentBalance")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property InterestRateTypeText() As Object
        Get
            Return Me.interestRateTypeTextField
        End Get
        Set
            Me.interestRateTypeTextField = value
            Me.RaisePropertyChanged("InterestRateTypeText")
        End Set
    End Property
    
    ''' <summary>
    ''' Like CurrentBalance, this is a nested anonymous type. It is written only when it is not
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property InterestStay() As MonetaryAwardTypeInterestStay
        Get
            Return Me.interestStayField
        End Get
        Set
            Me.interestStayField = value
            Me.RaisePropertyChanged("InterestStay")
        End Set
    End Property
    
    ''' <summary>
    ''' Required by INotifyPropertyChanged. Handlers receive this instance as sender and the changed
    ''' property's name in the event arguments.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached. The name passed in must match the
    ''' property name exactly, or listeners bound to that property won't refresh.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AnonymousType makes this the inline type of the CurrentBalance element rather than a named
''' schema type. It only has meaning nested inside MonetaryAwardType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class MonetaryAwardTypeCurrentBalance
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds exactly one of two possible payloads. The runtime type of the value decides which
    ''' element name is used.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' The two XmlElement attributes form a choice keyed on runtime type. A Double is written as
    ''' CurrentBalanceDueAmount, a BalanceDueCodeTextType as CurrentBalanceDueText, and on reading
    ''' the element name decides which type is created. For example, Item = 150.25 writes
    ''' CurrentBalanceDueAmount with text 150.25. Item = 150 stores an Integer, which matches
    ''' neither mapping, so the serializer throws when writing; use 150.0 or CDbl.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CurrentBalanceDueAmount", GetType(Double), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("CurrentBalanceDueText", GetType(BalanceDueCodeTextType), Order:=0)>  _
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
    
    ''' <summary>
    ''' Each class declares its own copy of this helper and event, so a change to the notification
    ''' pattern has to be repeated in every class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class MonetaryAwardTypeInterestStay
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' StayDate has no Specified flag, so it is always written. If it was never set, it goes out as
    ''' Date's default value, Date.MinValue, rather than being omitted.
    ''' </summary>
    Private stayDateField As Date
    
    Private restartDateField As Date
    
    ''' <summary>
    ''' RestartDate is written only when this flag is True. The serializer also sets the flag to
    ''' True when it reads a RestartDate element, so after deserialization it shows whether the date
    ''' was present.
    ''' </summary>
    Private restartDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType date writes only the calendar part of the value, in xs:date form. Any time of day
    ''' held in the Date is dropped on output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property StayDate() As Date
        Get
            Return Me.stayDateField
        End Get
        Set
            Me.stayDateField = value
            Me.RaisePropertyChanged("StayDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property RestartDate() As Date
        Get
            Return Me.restartDateField
        End Get
        Set
            Me.restartDateField = value
            Me.RaisePropertyChanged("RestartDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to RestartDate by the
    ''' name pattern member name plus Specified. Renaming either property breaks that link, and
    ''' RestartDate would then always be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RestartDateSpecified() As Boolean
        Get
            Return Me.restartDateFieldSpecified
        End Get
        Set
            Me.restartDateFieldSpecified = value
            Me.RaisePropertyChanged("RestartDateSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Serializes as one element that carries a code attribute plus text content. For example, code
''' "C1" and Value "Sample" become an element with attribute code="C1" and text Sample; the
''' element's name comes from the property holding this object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentInactiveReasonCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A Nothing code leaves the attribute out entirely, since reference-typed attributes are
    ''' skipped when Nothing.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText maps this property to the element's character content rather than to a child
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AwardTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As AwardTypeCodeType
    
    ''' <summary>
    ''' The code attribute is written only when this flag is True. Left False, the attribute is
    ''' omitted even if code holds a value. Reading an element that has no code attribute leaves the
    ''' flag False.
    ''' </summary>
    Private codeFieldSpecified As Boolean
    
    Private valueField As AwardTypeTextType
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As AwardTypeCodeType
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codeSpecified() As Boolean
        Get
            Return Me.codeFieldSpecified
        End Get
        Set
            Me.codeFieldSpecified = value
            Me.RaisePropertyChanged("codeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The element's text is the serialized form of the AwardTypeTextType value. This property has
    ''' no Specified flag, so the text is always written.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As AwardTypeTextType
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The top-level award record. Orders 0 to 7 fix the sequence: award type, parties, assignee
''' references, dates, details, then satisfactions and writs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private awardTypeTextField As AwardTypeCodeTextType
    
    ''' <summary>
    ''' Debtor, Creditor, AssigneeReference, Satisfaction and WritOfExecution are arrays marked
    ''' XmlElement. Each item is written as a repeated sibling element of that name, with no wrapper
    ''' element. A Nothing array writes no elements, so callers should test for Nothing before
    ''' iterating.
    ''' </summary>
    Private debtorField() As PartyDetailType
    
    Private creditorField() As PartyDetailType
    
    Private assigneeReferenceField() As JudgmentAwardTypeAssigneeReference
    
    Private datesField As JudgmentAwardTypeDates
    
    Private detailsField As JudgmentAwardTypeDetails
    
    Private satisfactionField() As JudgmentAwardSatisfactionType
    
    Private writOfExecutionField() As WritOfExecutionType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property AwardTypeText() As AwardTypeCodeTextType
        Get
            Return Me.awardTypeTextField
        End Get
        Set
            Me.awardTypeTextField = value
            Me.RaisePropertyChanged("AwardTypeText")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a new array raises PropertyChanged. Changing an item inside the existing array
    ''' does not, so listeners only see whole-array replacements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Debtor", Order:=1)>  _
    Public Property Debtor() As PartyDetailType()
        Get
            Return Me.debtorField
        End Get
        Set
            Me.debtorField = value
            Me.RaisePropertyChanged("Debtor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Creditor", Order:=2)>  _
    Public Property Creditor() As PartyDetailType()
        Get
            Return Me.creditorField
        End Get
        Set
            Me.creditorField = value
            Me.RaisePropertyChanged("Creditor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("AssigneeReference", Order:=3)>  _
    Public Property AssigneeReference() As JudgmentAwardTypeAssigneeReference()
        Get
            Return Me.assigneeReferenceField
        End Get
        Set
            Me.assigneeReferenceField = value
            Me.RaisePropertyChanged("AssigneeReference")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property Dates() As JudgmentAwardTypeDates
        Get
            Return Me.datesField
        End Get
        Set
            Me.datesField = value
            Me.RaisePropertyChanged("Dates")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property Details() As JudgmentAwardTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("Details")
        End Set
    End Property
    
    ''' <summary>
    ''' Each Satisfaction entry becomes its own Satisfaction element, in array order, after Details.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Satisfaction", Order:=6)>  _
    Public Property Satisfaction() As JudgmentAwardSatisfactionType()
        Get
            Return Me.satisfactionField
        End Get
        Set
            Me.satisfactionField = value
            Me.RaisePropertyChanged("Satisfaction")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("WritOfExecution", Order:=7)>  _
    Public Property WritOfExecution() As WritOfExecutionType()
        Get
            Return Me.writOfExecutionField
        End Get
        Set
            Me.writOfExecutionField = value
            Me.RaisePropertyChanged("WritOfExecution")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Inline type of each AssigneeReference element. It carries a single partyKey attribute and no
''' content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardTypeAssigneeReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private partyKeyField As String
    
    ''' <summary>
    ''' The key is stored as a String even though the XML type is positiveInteger. Code that
    ''' compares or sorts keys therefore does so as text, where "10" sorts before "9".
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardTypeDates
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' EnteredDate has no Specified flag, so it is always written, as Date.MinValue if never set.
    ''' </summary>
    Private enteredDateField As Date
    
    Private docketedDateField As Date
    
    ''' <summary>
    ''' DocketedDate, DocketedTime, ExpiresDate and SatisfiedDate each have a Specified flag. Each
    ''' flag must be set True for its value to be written, and the serializer sets it True when the
    ''' matching element is read.
    ''' </summary>
    Private docketedDateFieldSpecified As Boolean
    
    Private docketedTimeField As Date
    
    Private docketedTimeFieldSpecified As Boolean
    
    Private expiresDateField As Date
    
    Private expiresDateFieldSpecified As Boolean
    
    Private inactiveField As JudgmentAwardTypeDatesInactive
    
    Private satisfiedDateField As Date
    
    Private satisfiedDateFieldSpecified As Boolean
    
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
    ''' DataType time writes only the time of day and ignores the date part. DocketedDate and
    ''' DocketedTime are therefore separate halves that a caller must combine itself.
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
    
    ''' <summary>
    ''' A Nothing Inactive leaves the element out. When present, it is written between ExpiresDate
    ''' and SatisfiedDate, as Order 4 fixes.
    ''' </summary>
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
''' Inline type of the Inactive element. It holds a required date and an optional coded reason.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardTypeDatesInactive
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Always written, because it has no Specified flag, so set it before serializing any Inactive
    ''' object.
    ''' </summary>
    Private inactiveDateField As Date
    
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
    
    ''' <summary>
    ''' Omitted from the XML when Nothing.
    ''' </summary>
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
''' Inline type of the Details element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Monetary and Property are two independent optional members, not a choice: either, both or
    ''' neither may be set, and a Nothing member is left out of the XML.
    ''' </summary>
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
    ''' The brackets only escape the VB keyword. The element name and the name raised in
    ''' PropertyChanged are both plain Property.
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
''' A subject is written as exactly one child element, chosen by the runtime type of Item.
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
    ''' A SubjectTypePartyReference value is written as PartyReference, and a ChildNonDelinquentType
    ''' value as ChildNonDelinquent. On reading, the element name picks which of these is created. A
    ''' Nothing Item writes neither element, and a value of any other type makes the serializer
    ''' throw when writing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PartyReference", GetType(SubjectTypePartyReference), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ChildNonDelinquent", GetType(ChildNonDelinquentType), Order:=0)>  _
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
    
    ''' <summary>
    ''' The same helper as in the other classes. The names passed to it here are "Item" only.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
