' Judgment award data is held in plain objects that XmlSerializer turns to and from XML in one
' shared namespace. JudgmentAwardType is the outermost class here. It points to an award type
' code, debtor and creditor parties, assignee references, dates, details, satisfactions and writs.
' MonetaryAwardType and PropertyAwardType carry the money or property side, and MonetaryAwardType
' nests a current balance choice and an interest stay. Every property setter stores the value and
' then raises PropertyChanged with that property's name; nothing validates or compares values, and
' each Order argument fixes the element sequence written and read.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PropertyAwardType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Read and written only through PropertyTypeText; while it is null, XmlSerializer leaves the
    ''' PropertyTypeText element out of the output.
    ''' </summary>
    Private propertyTypeTextField As PropertyCodeTextType
    
    Private propertyDescriptionTextField As String
    
    Private vehicleIdentificationNumberField As String
    
    ''' <summary>
    ''' Once any member of a class carries an Order, XmlSerializer rejects the class unless every
    ''' serialized member has one, so a property added here needs Order 3 or another unused number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property PropertyTypeText() As PropertyCodeTextType
        Get
            Return Me.propertyTypeTextField
        End Get
        Set
            Me.propertyTypeTextField = value
            ' The event is raised after the field is assigned, so a handler reading
            ' PropertyTypeText sees the new value; it fires even when the new value equals the old
            ' one.
            Me.RaisePropertyChanged("PropertyTypeText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PropertyDescriptionText() As String
        Get
            Return Me.propertyDescriptionTextField
        End Get
        Set
            Me.propertyDescriptionTextField = value
            Me.RaisePropertyChanged("PropertyDescriptionText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property VehicleIdentificationNumber() As String
        Get
            Return Me.vehicleIdentificationNumberField
        End Get
        Set
            Me.vehicleIdentificationNumberField = value
            Me.RaisePropertyChanged("VehicleIdentificationNumber")
        End Set
    End Property
    
    ''' <summary>
    ''' All three setters share this event. With no handler attached, RaiseEvent does nothing, so
    ''' the setters work without subscribers.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so another piece of this Partial class or a subclass can raise the event for
    ''' members it adds.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Me is passed as sender and the name string as the argument; a binding refreshes only if
        ' that string matches the property name exactly.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class MonetaryAwardType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field is typed Object, so callers may assign any value. XmlSerializer writes it with an
    ''' xsi:type attribute naming the runtime type, and serialization throws for a type the
    ''' serializer was not told about.
    ''' </summary>
    Private originalPrincipalDueAmountField As Object
    
    Private currentPrincipalDueAmountField As Object
    
    Private currentCostsDueAmountField As Object
    
    Private currentInterestDueAmountField As Object
    
    ''' <summary>
    ''' Holds the single-choice wrapper below; while it is null, no CurrentBalance element is
    ''' written.
    ''' </summary>
    Private currentBalanceField As MonetaryAwardTypeCurrentBalance
    
    Private interestRateTypeTextField As Object
    
    Private interestStayField As MonetaryAwardTypeInterestStay
    
    ''' <summary>
    ''' Orders 0 to 6 set the sequence of the seven elements: the three due amounts, then
    ''' CurrentBalance, InterestRateTypeText and InterestStay, in that order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property OriginalPrincipalDueAmount() As Object
        Get
            Return Me.originalPrincipalDueAmountField
        End Get
        Set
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
    ''' Position 4 places the balance choice after the interest due amount and before the interest
    ''' rate text.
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
    ''' InterestStay is written last; while it is null, the element and both of its dates are
    ''' omitted.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class MonetaryAwardTypeCurrentBalance
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class is an anonymous schema type, so it only appears nested as CurrentBalance. This one
    ''' field holds either of two alternatives, never both.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' The element name comes from the runtime type of Item. A BalanceDueCodeTextType is written as
    ''' CurrentBalanceDueText, and a Double as CurrentBalanceDueAmount; for example, Item = 125.5
    ''' writes a CurrentBalanceDueAmount element of 125.5. Reading maps the element name back to
    ''' that type. Both entries share Order 0 because they are alternatives at one position, and any
    ''' other type fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CurrentBalanceDueText", GetType(BalanceDueCodeTextType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("CurrentBalanceDueAmount", GetType(Double), Order:=0)>  _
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class MonetaryAwardTypeInterestStay
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' StayDate is a Date value type with no Specified flag, so it is always written. If never set,
    ''' it keeps the Date default and is written as that date.
    ''' </summary>
    Private stayDateField As Date
    
    Private restartDateField As Date
    
    ''' <summary>
    ''' On output, RestartDate is written only when this flag is True. On input, XmlSerializer sets
    ''' it True when a RestartDate element is present. A new object starts False, so setting
    ''' RestartDate alone does not put it in the XML.
    ''' </summary>
    Private restartDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' With DataType "date", only the calendar part is written, so any time of day is dropped on
    ''' output and reads back as midnight.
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
    ''' XmlIgnore keeps the flag out of the XML. XmlSerializer still links it to RestartDate by the
    ''' name RestartDate plus Specified, so renaming either member breaks that link.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JudgmentInactiveReasonCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A null value here leaves the code attribute off the element.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' code becomes an attribute of the element and Value becomes its text content; for example,
    ''' code "A" with Value "Closed" gives an element carrying code="A" around the text Closed. The
    ''' element name comes from the property in the owning class.
    ''' </summary>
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
Partial Public Class AwardTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field's value is ignored on output unless codeFieldSpecified is True.
    ''' </summary>
    Private codeField As AwardTypeCodeType
    
    ''' <summary>
    ''' Works like RestartDateSpecified: the code attribute is written only when this is True, and
    ''' reading sets it True when the attribute appears.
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
    
    ''' <summary>
    ''' Setting code without also setting codeSpecified to True drops the attribute on output.
    ''' </summary>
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
    ''' The text content of the element is read into and written from this member, next to the
    ''' optional code attribute.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JudgmentAwardType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private awardTypeTextField As AwardTypeCodeTextType
    
    ''' <summary>
    ''' In this and the other array fields, each entry becomes a separate sibling element with no
    ''' wrapping element.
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
    ''' Each debtor is written as its own Debtor element, and a null or empty array writes none. For
    ''' example, two debtors give two consecutive Debtor elements ahead of the first Creditor. On
    ''' reading, the repeated elements are gathered into a new array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Debtor", Order:=1)>  _
    Public Property Debtor() As PartyDetailType()
        Get
            Return Me.debtorField
        End Get
        Set
            ' Only replacing the whole array raises the event; changing an entry inside the
            ' existing array raises nothing.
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
    
    ''' <summary>
    ''' AssigneeReference entries follow all Creditor elements and come before Dates, by Order 3.
    ''' </summary>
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
    
    ''' <summary>
    ''' Dates and Details are single nested objects at positions 4 and 5; a null value omits the
    ''' element.
    ''' </summary>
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
    ''' Any number of Satisfaction elements may follow Details. As with Debtor, null and an empty
    ''' array both write nothing.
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
    
    ''' <summary>
    ''' WritOfExecution entries are written last at Order 7, so any new member must use another
    ''' Order value to keep the sequence unique.
    ''' </summary>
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
    
    ''' <summary>
    ''' Each setter in this class calls this after storing its value, passing its own property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
