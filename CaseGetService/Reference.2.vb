' Serializable data classes for court case records: financial assessments, warrant notes, warrant
' conditions and bonds, interim money conditions, and order events with the judicial officer who
' issued them. Each class keeps private backing fields behind properties whose XmlSerializer
' attributes map each one to a child element, an XML attribute or element text, and fix the order
' of child elements. The classes nest by reference: AssessmentType holds a
' FinancialCategoryCodeTextType, WarrantConditionType a ConditionWarrantTypeCodeTextType,
' WarrantBondType a BondTypeCodeTextType, ConditionMoneyType two code-text types, and
' OrderEventType a JudicialOfficialType that holds a JudgeIDType. Every setter stores the new
' value and then raises PropertyChanged, so observers see each change. An optional value-type
' element is paired with a Specified flag, and callers must set that flag themselves for the value
' to be written.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel



''' <summary>
''' Pairs a code, written as an XML attribute, with free text written as the element's content, so
''' one instance serializes as a single element such as &lt;FinancialCategoryText
''' code="A"&gt;text&lt;/FinancialCategoryText&gt;. The other four code-text classes have the same
''' shape but stay distinct types, so each maps to its own schema type name.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FinancialCategoryCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for code; while it is Nothing, the code attribute is left off the element.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads code back
            ' sees the new value; the event fires on every set, even when the value is unchanged.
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
            ' The string "Value" must match the property name exactly; renaming the property
            ' without changing it leaves listeners watching a name that never fires.
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by every setter in this class; handlers receive the property name as a string, which
    ''' matches the property's casing exactly, including the lowercase code.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by all setters; RaiseEvent does nothing when no handler is attached, so on an
    ''' unobserved object a set only writes the field. Being Protected, it lets derived classes
    ''' raise notifications for their own properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One financial assessment: a category, a current balance and an optional due date, plus a
''' partyKey carried as an XML attribute.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class AssessmentType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private financialCategoryTextField As FinancialCategoryCodeTextType
    
    ''' <summary>
    ''' A value type with no Specified flag, so CurrentBalanceAmount is always written, as 0 if it
    ''' was never assigned.
    ''' </summary>
    Private currentBalanceAmountField As Double
    
    ''' <summary>
    ''' Written only while dueDateFieldSpecified is True; otherwise it is omitted from the XML.
    ''' </summary>
    Private dueDateField As Date
    
    ''' <summary>
    ''' XmlSerializer reads DueDateSpecified to decide whether DueDate is emitted, and sets it to
    ''' True when it reads a DueDate element; assigning DueDate alone does not change it.
    ''' </summary>
    Private dueDateFieldSpecified As Boolean
    
    Private partyKeyField As String
    
    ''' <summary>
    ''' Order values fix the sequence of child elements on write and the sequence expected on read:
    ''' FinancialCategoryText, then CurrentBalanceAmount, then DueDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property FinancialCategoryText() As FinancialCategoryCodeTextType
        Get
            Return Me.financialCategoryTextField
        End Get
        Set
            Me.financialCategoryTextField = value
            Me.RaisePropertyChanged("FinancialCategoryText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CurrentBalanceAmount() As Double
        Get
            Return Me.currentBalanceAmountField
        End Get
        Set
            Me.currentBalanceAmountField = value
            Me.RaisePropertyChanged("CurrentBalanceAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the calendar part in yyyy-MM-dd form, so any time of day in the
    ''' assigned value is lost on a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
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
    ''' XmlIgnore keeps this flag out of the XML; it only decides whether DueDate is written. A
    ''' caller who sets DueDate must also set this to True, or the due date is silently dropped.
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
    ''' Written as an attribute on the assessment element rather than as a child element, so it sits
    ''' outside the Order sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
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
''' One dated note on a warrant; both members are required elements with no Specified flag.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class WarrantNotesType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Always serialized, because it has no Specified flag; if it was never assigned, the default
    ''' Date value (the minimum Date) is written.
    ''' </summary>
    Private noteDateField As Date
    
    Private noteTextField As String
    
    ''' <summary>
    ''' Serialized as xs:date, so only the day survives and the time part of the assigned Date is
    ''' discarded.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property NoteDate() As Date
        Get
            Return Me.noteDateField
        End Get
        Set
            Me.noteDateField = value
            Me.RaisePropertyChanged("NoteDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property NoteText() As String
        Get
            Return Me.noteTextField
        End Get
        Set
            Me.noteTextField = value
            Me.RaisePropertyChanged("NoteText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Code-and-text pair used by WarrantConditionType.WarrantConditionText; code maps to the attribute
''' and Value to the element text.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ConditionWarrantTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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

''' <summary>
''' One condition attached to a warrant: a coded condition type, an optional amount and a free-text
''' comment, written in that order.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class WarrantConditionType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private warrantConditionTextField As ConditionWarrantTypeCodeTextType
    
    Private warrantConditionAmountField As Double
    
    ''' <summary>
    ''' Gate for WarrantConditionAmount; while it is False, no amount element is written, even for a
    ''' non-zero amount such as 250.
    ''' </summary>
    Private warrantConditionAmountFieldSpecified As Boolean
    
    Private warrantConditionCommentTextField As String
    
    ''' <summary>
    ''' IsNullable makes Nothing serialize as an empty element marked xsi:nil="true" instead of
    ''' leaving the element out, so the element is always present in the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>  _
    Public Property WarrantConditionText() As ConditionWarrantTypeCodeTextType
        Get
            Return Me.warrantConditionTextField
        End Get
        Set
            Me.warrantConditionTextField = value
            Me.RaisePropertyChanged("WarrantConditionText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property WarrantConditionAmount() As Double
        Get
            Return Me.warrantConditionAmountField
        End Get
        Set
            Me.warrantConditionAmountField = value
            Me.RaisePropertyChanged("WarrantConditionAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True along with WarrantConditionAmount for the amount to be written; the
    ''' serializer sets it to True on read when the element appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WarrantConditionAmountSpecified() As Boolean
        Get
            Return Me.warrantConditionAmountFieldSpecified
        End Get
        Set
            Me.warrantConditionAmountFieldSpecified = value
            Me.RaisePropertyChanged("WarrantConditionAmountSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A reference type, so Nothing simply omits the element and no Specified flag is needed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property WarrantConditionCommentText() As String
        Get
            Return Me.warrantConditionCommentTextField
        End Get
        Set
            Me.warrantConditionCommentTextField = value
            Me.RaisePropertyChanged("WarrantConditionCommentText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Code-and-text pair for the bond type on WarrantBondType, with the same attribute-plus-text
''' mapping as the other code-text classes.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class BondTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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

''' <summary>
''' Bond terms on a warrant: a required bond amount, a nillable bond type and an optional fine
''' amount.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class WarrantBondType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Has no Specified flag, so BondAmount is always written, as 0 if it was never set.
    ''' </summary>
    Private bondAmountField As Double
    
    Private bondTypeTextField As BondTypeCodeTextType
    
    Private fineAmountField As Double
    
    ''' <summary>
    ''' While this is False, FineAmount is not written, so FineAmount and this flag must be set
    ''' together.
    ''' </summary>
    Private fineAmountFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property BondAmount() As Double
        Get
            Return Me.bondAmountField
        End Get
        Set
            Me.bondAmountField = value
            Me.RaisePropertyChanged("BondAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing serializes as an xsi:nil element rather than being dropped, which keeps BondTypeText
    ''' present between BondAmount and FineAmount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)>  _
    Public Property BondTypeText() As BondTypeCodeTextType
        Get
            Return Me.bondTypeTextField
        End Get
        Set
            Me.bondTypeTextField = value
            Me.RaisePropertyChanged("BondTypeText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property FineAmount() As Double
        Get
            Return Me.fineAmountField
        End Get
        Set
            Me.fineAmountField = value
            Me.RaisePropertyChanged("FineAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' Kept out of the XML; it only decides whether FineAmount's element is emitted, and the
    ''' serializer sets it to True when it reads a FineAmount element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FineAmountSpecified() As Boolean
        Get
            Return Me.fineAmountFieldSpecified
        End Get
        Set
            Me.fineAmountFieldSpecified = value
            Me.RaisePropertyChanged("FineAmountSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' An interim money condition: a coded condition type, an optional amount, a comment and a coded
''' location, each coded element typed by its own code-text class.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ConditionMoneyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Typed as ConditionAllTypeCodeTextType, the code-and-text class that follows this one.
    ''' </summary>
    Private interimConditionTextField As ConditionAllTypeCodeTextType
    
    Private interimConditionAmountField As Double
    
    ''' <summary>
    ''' Controls whether InterimConditionAmount is written; set it to True whenever an amount is
    ''' assigned.
    ''' </summary>
    Private interimConditionAmountFieldSpecified As Boolean
    
    Private interimConditionCommentTextField As String
    
    ''' <summary>
    ''' Typed as ConditionAgencyCodeTextType; the element is nillable, so Nothing writes an xsi:nil
    ''' element.
    ''' </summary>
    Private interimConditionLocationTextField As ConditionAgencyCodeTextType
    
    ''' <summary>
    ''' A value of Nothing still produces an InterimConditionText element, carrying xsi:nil="true".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>  _
    Public Property InterimConditionText() As ConditionAllTypeCodeTextType
        Get
            Return Me.interimConditionTextField
        End Get
        Set
            Me.interimConditionTextField = value
            Me.RaisePropertyChanged("InterimConditionText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property InterimConditionAmount() As Double
        Get
            Return Me.interimConditionAmountField
        End Get
        Set
            Me.interimConditionAmountField = value
            Me.RaisePropertyChanged("InterimConditionAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the document; the serializer consults it on write and sets
    ''' it on read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InterimConditionAmountSpecified() As Boolean
        Get
            Return Me.interimConditionAmountFieldSpecified
        End Get
        Set
            Me.interimConditionAmountFieldSpecified = value
            Me.RaisePropertyChanged("InterimConditionAmountSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property InterimConditionCommentText() As String
        Get
            Return Me.interimConditionCommentTextField
        End Get
        Set
            Me.interimConditionCommentTextField = value
            Me.RaisePropertyChanged("InterimConditionCommentText")
        End Set
    End Property
    
    ''' <summary>
    ''' Last in the element sequence; like InterimConditionText, it is nillable rather than
    ''' optional.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)>  _
    Public Property InterimConditionLocationText() As ConditionAgencyCodeTextType
        Get
            Return Me.interimConditionLocationTextField
        End Get
        Set
            Me.interimConditionLocationTextField = value
            Me.RaisePropertyChanged("InterimConditionLocationText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Code-and-text pair used by ConditionMoneyType.InterimConditionText; code is the XML attribute
''' and Value the element text.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ConditionAllTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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

''' <summary>
''' Code-and-text pair used by ConditionMoneyType.InterimConditionLocationText, with the same
''' attribute-plus-text mapping.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ConditionAgencyCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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

''' <summary>
''' Base for order events. The two XmlInclude attributes let XmlSerializer accept
''' InterimConditionsOrderType and JuvenileInterimPlacementOrderType instances wherever
''' OrderEventType is declared; it writes them with an xsi:type attribute and recreates the derived
''' type on read.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InterimConditionsOrderType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(JuvenileInterimPlacementOrderType)),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class OrderEventType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A required xs:date element that is always written, with the time of day dropped.
    ''' </summary>
    Private orderDateField As Date
    
    Private orderExpirationDateField As Date
    
    ''' <summary>
    ''' Gate for OrderExpirationDate; while it is False, the order is written with no expiration
    ''' element.
    ''' </summary>
    Private orderExpirationDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A nested element holding a JudgeID wrapper, a JudgeName and a JudicialAgencyORI element.
    ''' </summary>
    Private orderedByField As JudicialOfficialType
    
    Private orderEventKeyField As String
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property OrderDate() As Date
        Get
            Return Me.orderDateField
        End Get
        Set
            Me.orderDateField = value
            Me.RaisePropertyChanged("OrderDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Like OrderDate, it drops the time of day; unlike OrderDate, it is written only while
    ''' OrderExpirationDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property OrderExpirationDate() As Date
        Get
            Return Me.orderExpirationDateField
        End Get
        Set
            Me.orderExpirationDateField = value
            Me.RaisePropertyChanged("OrderExpirationDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True together with OrderExpirationDate, or the expiration date is silently
    ''' omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OrderExpirationDateSpecified() As Boolean
        Get
            Return Me.orderExpirationDateFieldSpecified
        End Get
        Set
            Me.orderExpirationDateFieldSpecified = value
            Me.RaisePropertyChanged("OrderExpirationDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 2 places OrderedBy after both date elements; the orderEventKey attribute is not part
    ''' of this sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property OrderedBy() As JudicialOfficialType
        Get
            Return Me.orderedByField
        End Get
        Set
            Me.orderedByField = value
            Me.RaisePropertyChanged("OrderedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute whose declared data type is positiveInteger, but held as a
    ''' String, so the property itself accepts any text; callers supply a positive integer such as
    ''' "1".
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property orderEventKey() As String
        Get
            Return Me.orderEventKeyField
        End Get
        Set
            Me.orderEventKeyField = value
            Me.RaisePropertyChanged("orderEventKey")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Identifies the judicial officer who issued an order through a JudgeID wrapper, a JudgeName and a
''' JudicialAgencyORI element, written in that order.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class JudicialOfficialType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Wrapped in JudgeIDType, so the identifier appears as a nested ID element rather than as
    ''' direct text.
    ''' </summary>
    Private judgeIDField As JudgeIDType
    
    Private judgeNameField As PersonNameType
    
    Private judicialAgencyORIField As JudicialAgencyORIIDType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property JudgeID() As JudgeIDType
        Get
            Return Me.judgeIDField
        End Get
        Set
            Me.judgeIDField = value
            Me.RaisePropertyChanged("JudgeID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property JudgeName() As PersonNameType
        Get
            Return Me.judgeNameField
        End Get
        Set
            Me.judgeNameField = value
            Me.RaisePropertyChanged("JudgeName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property JudicialAgencyORI() As JudicialAgencyORIIDType
        Get
            Return Me.judicialAgencyORIField
        End Get
        Set
            Me.judicialAgencyORIField = value
            Me.RaisePropertyChanged("JudicialAgencyORI")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A wrapper whose only member is the ID element, so a judge identifier serializes as
''' &lt;JudgeID&gt;&lt;ID&gt;value&lt;/ID&gt;&lt;/JudgeID&gt;.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class JudgeIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private idField As String
    
    ''' <summary>
    ''' Order 0 is the only position; any element added to this class needs its own Order value,
    ''' because XmlSerializer rejects a type in which some elements have Order and others do not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' A handler attached to PropertyChanged receives "ID" every time ID is set, including when the
    ''' same value is assigned again.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
