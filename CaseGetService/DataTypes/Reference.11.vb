' Holds a writ-of-execution record and its parts as plain data classes whose XmlSerializer
' attributes map each property to an element, attribute or text node in the court XML namespace.
' WritOfExecutionType is the root: it nests a type code/text pair, a Returned block (a date plus a
' ReturnedBy holding another code/text pair and a name) and a Details block whose Monetary part
' carries three amounts. Every setter stores the new value first and then raises PropertyChanged
' with the property's own name, so listeners that read back the property see the updated value.
' The code/text classes share one shape: a code attribute, a codeSpecified flag that decides
' whether that attribute is written, and a Value written as the element's text. The Order values
' on elements fix their sequence in the XML, and the two date properties serialize only their
' calendar date.
Option Strict On
Option Explicit On


<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class JudgmentSupportTypeDentalInsuranceObligorPayor
    Inherits PartyNameType

    ''' <summary>
    ''' Backing store for the partyKey attribute; kept as String, so the text is stored as given and
    ''' no numeric range of a .NET integer type limits it.
    ''' </summary>
    Private partyKeyField As String

    ''' <summary>
    ''' Written as an XML attribute rather than a child element, and its schema type is
    ''' positiveInteger while the .NET type stays String.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")> _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set(ByVal value As String)
            Me.partyKeyField = value
            ' This class declares no RaisePropertyChanged, so the call binds to the one inherited
            ' from PartyNameType, and change notification for partyKey depends on that base
            ' member.
            Me.RaisePropertyChanged("partyKey")
        End Set
    End Property
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class WritReturnedByCodeTextType
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Holds the coded form that is written as the code attribute beside the element text.
    ''' </summary>
    Private codeField As WritReturnedByCodeType

    ''' <summary>
    ''' XmlSerializer pairs this flag with code by the Specified naming convention: the code
    ''' attribute is written only while it is True, and reading XML that carries the attribute sets
    ''' it to True. Assigning code does not touch this flag, so a caller that sets code must also
    ''' set codeSpecified or the attribute is left out.
    ''' </summary>
    Private codeFieldSpecified As Boolean

    Private valueField As WritReturnedByTextType

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property code() As WritReturnedByCodeType
        Get
            Return Me.codeField
        End Get
        Set(ByVal value As WritReturnedByCodeType)
            Me.codeField = value
            Me.RaisePropertyChanged("code")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether code is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property codeSpecified() As Boolean
        Get
            Return Me.codeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.codeFieldSpecified = value
            Me.RaisePropertyChanged("codeSpecified")
        End Set
    End Property

    ''' <summary>
    ''' XmlText makes Value the text content of the element, so one element carries both the code
    ''' attribute and this text.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As WritReturnedByTextType
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As WritReturnedByTextType)
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property

    ''' <summary>
    ''' Listeners such as data-bound views subscribe here; the event stays silent unless a setter
    ''' runs.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises PropertyChanged for the named property. PropertyChangedEvent is the hidden field VB
    ''' generates for the event, and copying it into a local before the null test means that a
    ''' handler removed between the test and the call cannot turn the call into a null invocation.
    ''' When no one is subscribed, nothing happens.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class WritTypeCodeTextType
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Coded writ type, written as the code attribute; omitted unless codeSpecified is True.
    ''' </summary>
    Private codeField As WritTypeCodeType

    ''' <summary>
    ''' Flag that decides whether code appears in the XML; as with the other code/text class,
    ''' setting code leaves it unchanged.
    ''' </summary>
    Private codeFieldSpecified As Boolean

    Private valueField As WritTypeTextType

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property code() As WritTypeCodeType
        Get
            Return Me.codeField
        End Get
        Set(ByVal value As WritTypeCodeType)
            Me.codeField = value
            Me.RaisePropertyChanged("code")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property codeSpecified() As Boolean
        Get
            Return Me.codeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.codeFieldSpecified = value
            Me.RaisePropertyChanged("codeSpecified")
        End Set
    End Property

    ''' <summary>
    ''' The text form of the writ type becomes the element's inner text.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As WritTypeTextType
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As WritTypeTextType)
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same copy-then-test pattern as the other classes, so a handler list emptied concurrently
    ''' does not cause a null call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class WritOfExecutionType
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Writ type as a code/text pair; when this field is Nothing, XmlSerializer omits the element.
    ''' </summary>
    Private writTypeTextField As WritTypeCodeTextType

    ''' <summary>
    ''' Date is a value type and this class has no matching Specified member, so the element is
    ''' always written; if never set it holds Date's default and serializes as 0001-01-01.
    ''' </summary>
    Private writIssuedDateField As Date

    ''' <summary>
    ''' Free-text comment; when it is Nothing, the element is left out.
    ''' </summary>
    Private writCommentTextField As String

    Private issuingJurisdictionTextField As CourtLocationCodeTextType

    ''' <summary>
    ''' Nested Returned block; Nothing here means no Returned element at all.
    ''' </summary>
    Private returnedField As WritOfExecutionTypeReturned

    ''' <summary>
    ''' Nested Details block holding the monetary amounts; it is also omitted when Nothing.
    ''' </summary>
    Private detailsField As WritOfExecutionTypeDetails

    Private writOfExecutionKeyField As String

    ''' <summary>
    ''' Order numbers 0 to 5 fix the element sequence when writing and the expected sequence when
    ''' reading. XmlSerializer rejects a type where only some of its elements carry Order, so a new
    ''' element here needs one as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property WritTypeText() As WritTypeCodeTextType
        Get
            Return Me.writTypeTextField
        End Get
        Set(ByVal value As WritTypeCodeTextType)
            Me.writTypeTextField = value
            Me.RaisePropertyChanged("WritTypeText")
        End Set
    End Property

    ''' <summary>
    ''' DataType date writes only the calendar part, for example a value of 2 March at 14:30 is
    ''' written with no time, and reading it back gives midnight of that day.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)> _
    Public Property WritIssuedDate() As Date
        Get
            Return Me.writIssuedDateField
        End Get
        Set(ByVal value As Date)
            Me.writIssuedDateField = value
            Me.RaisePropertyChanged("WritIssuedDate")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property WritCommentText() As String
        Get
            Return Me.writCommentTextField
        End Get
        Set(ByVal value As String)
            Me.writCommentTextField = value
            Me.RaisePropertyChanged("WritCommentText")
        End Set
    End Property

    ''' <summary>
    ''' Issuing court location, carried as a code/text pair of its own type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property IssuingJurisdictionText() As CourtLocationCodeTextType
        Get
            Return Me.issuingJurisdictionTextField
        End Get
        Set(ByVal value As CourtLocationCodeTextType)
            Me.issuingJurisdictionTextField = value
            Me.RaisePropertyChanged("IssuingJurisdictionText")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property Returned() As WritOfExecutionTypeReturned
        Get
            Return Me.returnedField
        End Get
        Set(ByVal value As WritOfExecutionTypeReturned)
            Me.returnedField = value
            Me.RaisePropertyChanged("Returned")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property Details() As WritOfExecutionTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set(ByVal value As WritOfExecutionTypeDetails)
            Me.detailsField = value
            Me.RaisePropertyChanged("Details")
        End Set
    End Property

    ''' <summary>
    ''' Serialized as an attribute of the writ element, so it takes no Order and is written only
    ''' when the string is not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")> _
    Public Property writOfExecutionKey() As String
        Get
            Return Me.writOfExecutionKeyField
        End Get
        Set(ByVal value As String)
            Me.writOfExecutionKeyField = value
            Me.RaisePropertyChanged("writOfExecutionKey")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Notifies listeners after each setter has stored its value; it is Protected, so derived
    ''' partial classes can raise it too.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class WritOfExecutionTypeReturned
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Always serialized because Date cannot be Nothing; an unset value writes 0001-01-01.
    ''' </summary>
    Private returnedDateField As Date

    ''' <summary>
    ''' Who returned the writ; when Nothing, the ReturnedBy element is omitted.
    ''' </summary>
    Private returnedByField As WritOfExecutionTypeReturnedReturnedBy

    ''' <summary>
    ''' Only the date part is written, so any time of day is lost when the XML is read back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)> _
    Public Property ReturnedDate() As Date
        Get
            Return Me.returnedDateField
        End Get
        Set(ByVal value As Date)
            Me.returnedDateField = value
            Me.RaisePropertyChanged("ReturnedDate")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property ReturnedBy() As WritOfExecutionTypeReturnedReturnedBy
        Get
            Return Me.returnedByField
        End Get
        Set(ByVal value As WritOfExecutionTypeReturnedReturnedBy)
            Me.returnedByField = value
            Me.RaisePropertyChanged("ReturnedBy")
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

<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class WritOfExecutionTypeReturnedReturnedBy
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Category of the returner as a code/text pair, whose code attribute depends on its own
    ''' codeSpecified flag.
    ''' </summary>
    Private returnedByTypeTextField As WritReturnedByCodeTextType

    ''' <summary>
    ''' Free-text name of the returner, placed after the type by Order 1.
    ''' </summary>
    Private nameTextField As String

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property ReturnedByTypeText() As WritReturnedByCodeTextType
        Get
            Return Me.returnedByTypeTextField
        End Get
        Set(ByVal value As WritReturnedByCodeTextType)
            Me.returnedByTypeTextField = value
            Me.RaisePropertyChanged("ReturnedByTypeText")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property NameText() As String
        Get
            Return Me.nameTextField
        End Get
        Set(ByVal value As String)
            Me.nameTextField = value
            Me.RaisePropertyChanged("NameText")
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

<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class WritOfExecutionTypeDetails
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Sole child of Details; a Details object with Monetary left as Nothing serializes as an empty
    ''' Details element.
    ''' </summary>
    Private monetaryField As WritOfExecutionTypeDetailsMonetary

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property Monetary() As WritOfExecutionTypeDetailsMonetary
        Get
            Return Me.monetaryField
        End Get
        Set(ByVal value As WritOfExecutionTypeDetailsMonetary)
            Me.monetaryField = value
            Me.RaisePropertyChanged("Monetary")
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

<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class WritOfExecutionTypeDetailsMonetary
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The three amounts are Doubles with no Specified flags, so all three elements are always
    ''' written and any amount never set is written as 0.
    ''' </summary>
    Private currentPrincipalDueAmountField As Double

    Private currentCostsDueAmountField As Double

    Private currentInterestDueAmountField As Double

    ''' <summary>
    ''' Double stores binary fractions, so sums of decimal amounts may not be exact, for example 0.1
    ''' plus 0.2 gives 0.30000000000000004.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property CurrentPrincipalDueAmount() As Double
        Get
            Return Me.currentPrincipalDueAmountField
        End Get
        Set(ByVal value As Double)
            Me.currentPrincipalDueAmountField = value
            Me.RaisePropertyChanged("CurrentPrincipalDueAmount")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property CurrentCostsDueAmount() As Double
        Get
            Return Me.currentCostsDueAmountField
        End Get
        Set(ByVal value As Double)
            Me.currentCostsDueAmountField = value
            Me.RaisePropertyChanged("CurrentCostsDueAmount")
        End Set
    End Property

    ''' <summary>
    ''' Last of the three amounts by Order 2; reading XML with the amounts in another order does not
    ''' fill the fields as expected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property CurrentInterestDueAmount() As Double
        Get
            Return Me.currentInterestDueAmountField
        End Get
        Set(ByVal value As Double)
            Me.currentInterestDueAmountField = value
            Me.RaisePropertyChanged("CurrentInterestDueAmount")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Notification here covers only this block; a change to an amount does not raise
    ''' PropertyChanged on the enclosing Details or writ objects.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
