' Holds a judgment award satisfaction record as plain data that XmlSerializer reads and writes in
' the XML namespace set on each type. JudgmentAwardSatisfactionType is the root: it holds a
' satisfaction-type code, a document-type code, an optional collection date, one CollectedAmounts
' block, any number of IncurredCosts entries and a writOfExecutionKey attribute. The code-text
' types each carry a code attribute plus element text. Every setter stores its value and then
' raises PropertyChanged through the class's own RaisePropertyChanged, so bound views see each
' assignment. Optional value-type elements depend on paired Specified flags that callers must set
' alongside the value.
Option Strict On
Option Explicit On



''' <summary>
''' Code-text pair for a cost type, used by IncurredCosts.CostTypeText. For an element with code
''' attribute "A" and text "B", reading yields code = "A" and Value = "B".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardSatisfactionCostsTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backs the code property, which is written as an XML attribute rather than a child element.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' The lowercase property name is also the attribute name, since no name is given. Renaming the
    ''' property changes the XML it reads and writes.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
            ' Fires on every assignment, even when the new value equals the old one, and also
            ' while the serializer fills the object during reading.
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText maps this to the element's own text content. A Nothing value writes an element with
    ''' no text.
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
    
    ''' <summary>
    ''' VB backs this event with a hidden field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The name passed in must match the property name exactly. Binding code looks properties up by
    ''' this string, so renaming a property without changing its string breaks change notification
    ''' silently.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate first means a handler removed on another thread after the Nothing
        ' check cannot cause a null call. With no subscribers the method does nothing.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Code-text pair for the document type of a satisfaction, used by
''' JudgmentAwardSatisfactionType.DocumentTypeText. It has the same shape and notification as the
''' cost code type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardSatisfactionDocumentTypeCodeTextType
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
    
    ''' <summary>
    ''' Each class keeps its own copy of this helper. Subclasses can call it, but outside code
    ''' cannot.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Code-text pair for the satisfaction type itself, used by SatisfactionTypeText.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardSatisfactionTypeCodeTextType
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Root record. Its child elements are written in the sequence fixed by the Order values 0 to 4.
''' writOfExecutionKey sits outside that sequence as an attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardSatisfactionType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private satisfactionTypeTextField As JudgmentAwardSatisfactionTypeCodeTextType
    
    Private documentTypeTextField As JudgmentAwardSatisfactionDocumentTypeCodeTextType
    
    ''' <summary>
    ''' A Date cannot be Nothing, so this field alone cannot show whether a collection date exists.
    ''' collectionDateFieldSpecified carries that.
    ''' </summary>
    Private collectionDateField As Date
    
    Private collectionDateFieldSpecified As Boolean
    
    Private collectedAmountsField As JudgmentAwardSatisfactionTypeCollectedAmounts
    
    ''' <summary>
    ''' Nothing and an empty array both produce no IncurredCosts elements. On reading, the
    ''' serializer builds the array from however many elements it finds.
    ''' </summary>
    Private incurredCostsField() As JudgmentAwardSatisfactionTypeIncurredCosts
    
    ''' <summary>
    ''' Kept as text even though the schema type is an integer, so no numeric range or sign check
    ''' happens in this class.
    ''' </summary>
    Private writOfExecutionKeyField As String
    
    ''' <summary>
    ''' Once any element in a class uses Order, XmlSerializer requires Order on every serialized
    ''' element of that class. A new element must get the next number or serialization fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property SatisfactionTypeText() As JudgmentAwardSatisfactionTypeCodeTextType
        Get
            Return Me.satisfactionTypeTextField
        End Get
        Set
            Me.satisfactionTypeTextField = value
            Me.RaisePropertyChanged("SatisfactionTypeText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property DocumentTypeText() As JudgmentAwardSatisfactionDocumentTypeCodeTextType
        Get
            Return Me.documentTypeTextField
        End Get
        Set
            Me.documentTypeTextField = value
            Me.RaisePropertyChanged("DocumentTypeText")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes only the calendar date, so any time-of-day part of the value is lost
    ''' on a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property CollectionDate() As Date
        Get
            Return Me.collectionDateField
        End Get
        Set
            Me.collectionDateField = value
            Me.RaisePropertyChanged("CollectionDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes CollectionDate only when this is True, and sets it to True when reading
    ''' finds the element. Setting CollectionDate does not set this flag, so a caller who sets the
    ''' date but not the flag gets no date element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CollectionDateSpecified() As Boolean
        Get
            Return Me.collectionDateFieldSpecified
        End Get
        Set
            Me.collectionDateFieldSpecified = value
            Me.RaisePropertyChanged("CollectionDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing reference means no CollectedAmounts element is written. There is no Specified
    ''' flag, because reference types use Nothing for absence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property CollectedAmounts() As JudgmentAwardSatisfactionTypeCollectedAmounts
        Get
            Return Me.collectedAmountsField
        End Get
        Set
            Me.collectedAmountsField = value
            Me.RaisePropertyChanged("CollectedAmounts")
        End Set
    End Property
    
    ''' <summary>
    ''' Giving the element name here makes each array item a repeated IncurredCosts element directly
    ''' under the parent, with no wrapping element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("IncurredCosts", Order:=4)>  _
    Public Property IncurredCosts() As JudgmentAwardSatisfactionTypeIncurredCosts()
        Get
            Return Me.incurredCostsField
        End Get
        Set
            Me.incurredCostsField = value
            Me.RaisePropertyChanged("IncurredCosts")
        End Set
    End Property
    
    ''' <summary>
    ''' When this is Nothing, no attribute is written. Otherwise the string is written as given.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property writOfExecutionKey() As String
        Get
            Return Me.writOfExecutionKeyField
        End Get
        Set
            Me.writOfExecutionKeyField = value
            Me.RaisePropertyChanged("writOfExecutionKey")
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

''' <summary>
''' AnonymousType means the schema declares this type inline under its parent element. Each of the
''' four amounts is optional only through its own Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardSatisfactionTypeCollectedAmounts
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private totalCollectedAmountField As Double
    
    ''' <summary>
    ''' False by default, so a new instance writes no TotalCollectedAmount element until a caller
    ''' sets this.
    ''' </summary>
    Private totalCollectedAmountFieldSpecified As Boolean
    
    Private principalCollectedAmountField As Double
    
    Private principalCollectedAmountFieldSpecified As Boolean
    
    Private costsCollectedAmountField As Double
    
    Private costsCollectedAmountFieldSpecified As Boolean
    
    Private interestCollectedAmountField As Double
    
    Private interestCollectedAmountFieldSpecified As Boolean
    
    ''' <summary>
    ''' The element is written only when TotalCollectedAmountSpecified is True. For example, with
    ''' the value set to 150.0 and the flag left False, the element is omitted, and reading that XML
    ''' back gives 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property TotalCollectedAmount() As Double
        Get
            Return Me.totalCollectedAmountField
        End Get
        Set
            Me.totalCollectedAmountField = value
            Me.RaisePropertyChanged("TotalCollectedAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' The same rule holds for each pair below: on reading, the serializer sets the flag to True
    ''' only for amounts that appear in the XML, and the others stay 0 with their flags False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalCollectedAmountSpecified() As Boolean
        Get
            Return Me.totalCollectedAmountFieldSpecified
        End Get
        Set
            Me.totalCollectedAmountFieldSpecified = value
            Me.RaisePropertyChanged("TotalCollectedAmountSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PrincipalCollectedAmount() As Double
        Get
            Return Me.principalCollectedAmountField
        End Get
        Set
            Me.principalCollectedAmountField = value
            Me.RaisePropertyChanged("PrincipalCollectedAmount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PrincipalCollectedAmountSpecified() As Boolean
        Get
            Return Me.principalCollectedAmountFieldSpecified
        End Get
        Set
            Me.principalCollectedAmountFieldSpecified = value
            Me.RaisePropertyChanged("PrincipalCollectedAmountSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' No sum is checked here. The total and the principal, costs and interest parts are stored and
    ''' written independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property CostsCollectedAmount() As Double
        Get
            Return Me.costsCollectedAmountField
        End Get
        Set
            Me.costsCollectedAmountField = value
            Me.RaisePropertyChanged("CostsCollectedAmount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CostsCollectedAmountSpecified() As Boolean
        Get
            Return Me.costsCollectedAmountFieldSpecified
        End Get
        Set
            Me.costsCollectedAmountFieldSpecified = value
            Me.RaisePropertyChanged("CostsCollectedAmountSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property InterestCollectedAmount() As Double
        Get
            Return Me.interestCollectedAmountField
        End Get
        Set
            Me.interestCollectedAmountField = value
            Me.RaisePropertyChanged("InterestCollectedAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' Left False, InterestCollectedAmount is neither written nor checked, whatever value it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InterestCollectedAmountSpecified() As Boolean
        Get
            Return Me.interestCollectedAmountFieldSpecified
        End Get
        Set
            Me.interestCollectedAmountFieldSpecified = value
            Me.RaisePropertyChanged("InterestCollectedAmountSpecified")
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

''' <summary>
''' One entry of the IncurredCosts sequence. It is also declared inline in the schema, and its three
''' elements are written in the Order 0, 1, 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentAwardSatisfactionTypeIncurredCosts
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private costTypeTextField As JudgmentAwardSatisfactionCostsTypeCodeTextType
    
    ''' <summary>
    ''' This has no Specified companion, so CostDate is always written. An unset instance writes
    ''' Date.MinValue's date instead of omitting the element.
    ''' </summary>
    Private costDateField As Date
    
    Private amountField As Double
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CostTypeText() As JudgmentAwardSatisfactionCostsTypeCodeTextType
        Get
            Return Me.costTypeTextField
        End Get
        Set
            Me.costTypeTextField = value
            Me.RaisePropertyChanged("CostTypeText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property CostDate() As Date
        Get
            Return Me.costDateField
        End Get
        Set
            Me.costDateField = value
            Me.RaisePropertyChanged("CostDate")
        End Set
    End Property
    
    ''' <summary>
    ''' This is also always written. An unset amount appears as 0 instead of being absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Amount() As Double
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
            Me.RaisePropertyChanged("Amount")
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

''' <summary>
''' Code-text pair with the same attribute-plus-text shape as the judgment code types. Nothing in
''' this file refers to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PropertyCodeTextType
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
    
    ''' <summary>
    ''' Raises with the caller's exact name string, so a typo here goes unreported. Subscribers
    ''' would simply look up a property that does not exist.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
