
' Defines the classes that XmlSerializer maps to and from the XML describing support ordered in a
' judgment. That XML names the paying and receiving parties, the people supported, the award with
' its frequencies, any costs, and medical and dental insurance. JudgmentSupportType is the root
' and holds one instance or array of each nested class, and the Order values on each class's
' elements fix the sequence in which those elements are written and expected when read. Every
' property setter stores the new value first and then raises PropertyChanged with the property's
' name. Setters do no validation or equality check, so bound listeners see every assignment. The
' three party classes derived from PartyNameType add only a partyKey XML attribute and raise their
' notifications through the RaisePropertyChanged they inherit.
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JudgmentSupportType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Coded description of the kind of support, written as the first child element (Order 0).
    ''' </summary>
    Private supportTypeTextField As JudgmentSupportTypeCodeTextType
    
    ''' <summary>
    ''' The paying party; its partyKey is written as an XML attribute on this element, while the
    ''' name content comes from PartyNameType.
    ''' </summary>
    Private obligorPayorField As JudgmentSupportTypeObligorPayor
    
    ''' <summary>
    ''' The receiving party, shaped like the obligor but a distinct class so each can map to its own
    ''' element.
    ''' </summary>
    Private obligeePayeeField As JudgmentSupportTypeObligeePayee
    
    ''' <summary>
    ''' Each array entry becomes one repeated OnBehalfOf element placed directly under the support
    ''' element, with no wrapping list element; a null array writes none, and reading a document
    ''' with no OnBehalfOf elements leaves this field Nothing.
    ''' </summary>
    Private onBehalfOfField() As JudgmentSupportTypeOnBehalfOf
    
    ''' <summary>
    ''' Single award block holding the amount and how often and by what method it is paid.
    ''' </summary>
    Private supportAwardField As JudgmentSupportTypeSupportAward
    
    ''' <summary>
    ''' Repeated Cost elements, each carrying a cost type and one number written as either Amount or
    ''' Percent.
    ''' </summary>
    Private costField() As JudgmentSupportTypeCost
    
    ''' <summary>
    ''' Medical and dental insurance blocks have the same shape but separate classes, so each keeps
    ''' its own element name and obligor type.
    ''' </summary>
    Private medicalInsuranceField As JudgmentSupportTypeMedicalInsurance
    
    Private dentalInsuranceField As JudgmentSupportTypeDentalInsurance
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property SupportTypeText() As JudgmentSupportTypeCodeTextType
        Get
            Return Me.supportTypeTextField
        End Get
        Set
            Me.supportTypeTextField = value
            ' Raised after the store so a handler that reads SupportTypeText back sees the new
            ' value; it fires even when the same object is assigned again.
            Me.RaisePropertyChanged("SupportTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ObligorPayor() As JudgmentSupportTypeObligorPayor
        Get
            Return Me.obligorPayorField
        End Get
        Set
            Me.obligorPayorField = value
            Me.RaisePropertyChanged("ObligorPayor")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ObligeePayee() As JudgmentSupportTypeObligeePayee
        Get
            Return Me.obligeePayeeField
        End Get
        Set
            Me.obligeePayeeField = value
            Me.RaisePropertyChanged("ObligeePayee")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("OnBehalfOf", Order:=3)>  _
    Public Property OnBehalfOf() As JudgmentSupportTypeOnBehalfOf()
        Get
            Return Me.onBehalfOfField
        End Get
        Set
            Me.onBehalfOfField = value
            ' Only replacing the whole array raises the event; writing into an element of the
            ' existing array raises nothing, so listeners miss such edits.
            Me.RaisePropertyChanged("OnBehalfOf")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property SupportAward() As JudgmentSupportTypeSupportAward
        Get
            Return Me.supportAwardField
        End Get
        Set
            Me.supportAwardField = value
            Me.RaisePropertyChanged("SupportAward")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Cost", Order:=5)>  _
    Public Property Cost() As JudgmentSupportTypeCost()
        Get
            Return Me.costField
        End Get
        Set
            Me.costField = value
            Me.RaisePropertyChanged("Cost")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property MedicalInsurance() As JudgmentSupportTypeMedicalInsurance
        Get
            Return Me.medicalInsuranceField
        End Get
        Set
            Me.medicalInsuranceField = value
            Me.RaisePropertyChanged("MedicalInsurance")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property DentalInsurance() As JudgmentSupportTypeDentalInsurance
        Get
            Return Me.dentalInsuranceField
        End Get
        Set
            Me.dentalInsuranceField = value
            Me.RaisePropertyChanged("DentalInsurance")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements INotifyPropertyChanged; subscribers receive the property name passed to
    ''' RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the hidden field Visual Basic creates behind the event; copying
        ' it to a local means a handler removed between the check and the call cannot leave a null
        ' delegate to invoke.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the call is skipped, so setters work the same with or without
        ' listeners.
        If (Not (propertyChanged) Is Nothing) Then
            ' The sender is this instance, so one handler attached to several objects can tell
            ' which one changed.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JudgmentSupportTypeObligorPayor
    Inherits PartyNameType
    
    ''' <summary>
    ''' Kept as a String even though the XML attribute is typed positiveInteger; the setter accepts
    ''' any text, and nothing in this class checks that it is a positive whole number.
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
            ' This class declares no RaisePropertyChanged, so the call resolves to the one
            ' inherited from PartyNameType.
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
Partial Public Class JudgmentSupportTypeObligeePayee
    Inherits PartyNameType
    
    ''' <summary>
    ''' Same rule as the obligor's key: the value is written as a positiveInteger attribute but is
    ''' stored and set as unchecked text.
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
            ' Also relies on the notification method inherited from PartyNameType.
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
Partial Public Class JudgmentSupportTypeOnBehalfOf
    Inherits PartyNameAddressPhoneEmailType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JudgmentSupportTypeSupportAward
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Double is a value type and no companion Specified member exists, so Amount is always
    ''' written, as 0 when never set, and a document without it reads back as 0.
    ''' </summary>
    Private amountField As Double
    
    ''' <summary>
    ''' Frequency of the amount; methodFrequencyTextField shares this type but describes the payment
    ''' method's frequency, so the two must not be swapped.
    ''' </summary>
    Private amountFrequencyTextField As FrequencyTypeCodeTextType
    
    ''' <summary>
    ''' Coded method of payment, written after the amount frequency (Order 2).
    ''' </summary>
    Private methodTypeTextField As JudgmentSupportMethodCodeTextType
    
    Private methodFrequencyTextField As FrequencyTypeCodeTextType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Amount() As Double
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
            ' Assigning 0 still raises the event, because no comparison with the old value is
            ' made.
            Me.RaisePropertyChanged("Amount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property AmountFrequencyText() As FrequencyTypeCodeTextType
        Get
            Return Me.amountFrequencyTextField
        End Get
        Set
            Me.amountFrequencyTextField = value
            Me.RaisePropertyChanged("AmountFrequencyText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property MethodTypeText() As JudgmentSupportMethodCodeTextType
        Get
            Return Me.methodTypeTextField
        End Get
        Set
            Me.methodTypeTextField = value
            Me.RaisePropertyChanged("MethodTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property MethodFrequencyText() As FrequencyTypeCodeTextType
        Get
            Return Me.methodFrequencyTextField
        End Get
        Set
            Me.methodFrequencyTextField = value
            ' Last element of the award (Order 3); adding a member after it needs Order 4 to keep
            ' the written sequence stable.
            Me.RaisePropertyChanged("MethodFrequencyText")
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JudgmentSupportTypeCost
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Coded kind of cost, always written before the Amount or Percent value.
    ''' </summary>
    Private costTypeTextField As JudgmentSupportCostsCodeTextType
    
    ''' <summary>
    ''' One Double serves both choices: with ItemElementName set to the Percent member and Item
    ''' 12.5, the serializer writes a Percent element with value 12.5; with the Amount member it
    ''' writes an Amount element with the same number.
    ''' </summary>
    Private itemField As Double
    
    ''' <summary>
    ''' XmlIgnore keeps this out of the XML as an element of its own; it only selects which name
    ''' Item is written under, and on reading the serializer sets it from the element name it finds.
    ''' Its ItemChoiceType members must match the names Amount and Percent.
    ''' </summary>
    Private itemElementNameField As ItemChoiceType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CostTypeText() As JudgmentSupportCostsCodeTextType
        Get
            Return Me.costTypeTextField
        End Get
        Set
            Me.costTypeTextField = value
            Me.RaisePropertyChanged("CostTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Amount", GetType(Double), Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute("Percent", GetType(Double), Order:=1),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
    Public Property Item() As Double
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            ' Item and ItemElementName raise separate events, so setting both gives two
            ' notifications, and a handler running after the first may see the new number with the
            ' old element name.
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2),  _
     System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemElementName() As ItemChoiceType
        Get
            Return Me.itemElementNameField
        End Get
        Set
            Me.itemElementNameField = value
            ' Set this together with Item; left unset it keeps the enum's default value and Item
            ' is written under that member's name.
            Me.RaisePropertyChanged("ItemElementName")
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JudgmentSupportTypeMedicalInsurance
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The insurance obligor is its own class derived from PartyNameType, so it carries its own
    ''' partyKey separate from the main obligor's.
    ''' </summary>
    Private obligorPayorField As JudgmentSupportTypeMedicalInsuranceObligorPayor
    
    ''' <summary>
    ''' Unlike the root's OnBehalfOf, these entries use PartyNameAddressPhoneEmailType directly, yet
    ''' each is still written as an OnBehalfOf element because of the name given on the property.
    ''' </summary>
    Private onBehalfOfField() As PartyNameAddressPhoneEmailType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ObligorPayor() As JudgmentSupportTypeMedicalInsuranceObligorPayor
        Get
            Return Me.obligorPayorField
        End Get
        Set
            Me.obligorPayorField = value
            Me.RaisePropertyChanged("ObligorPayor")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("OnBehalfOf", Order:=1)>  _
    Public Property OnBehalfOf() As PartyNameAddressPhoneEmailType()
        Get
            Return Me.onBehalfOfField
        End Get
        Set
            Me.onBehalfOfField = value
            ' As with the root's array, only assigning a new array notifies listeners.
            Me.RaisePropertyChanged("OnBehalfOf")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Same null-safe raise as in the other classes; each class keeps its own event and
            ' subscribers.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class JudgmentSupportTypeMedicalInsuranceObligorPayor
    Inherits PartyNameType
    
    ''' <summary>
    ''' Partykey for the medical insurance payer, held as unchecked text and written as a
    ''' positiveInteger attribute.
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
            ' Resolves to the inherited PartyNameType notification method, as in the other party
            ' classes.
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
Partial Public Class JudgmentSupportTypeDentalInsurance
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Dental obligor type, separate from the medical one so each insurance block maps to its own
    ''' element type.
    ''' </summary>
    Private obligorPayorField As JudgmentSupportTypeDentalInsuranceObligorPayor
    
    ''' <summary>
    ''' Repeated OnBehalfOf elements for dental coverage; a null array writes none.
    ''' </summary>
    Private onBehalfOfField() As PartyNameAddressPhoneEmailType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ObligorPayor() As JudgmentSupportTypeDentalInsuranceObligorPayor
        Get
            Return Me.obligorPayorField
        End Get
        Set
            Me.obligorPayorField = value
            Me.RaisePropertyChanged("ObligorPayor")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("OnBehalfOf", Order:=1)>  _
    Public Property OnBehalfOf() As PartyNameAddressPhoneEmailType()
        Get
            Return Me.onBehalfOfField
        End Get
        Set
            Me.onBehalfOfField = value
            ' Replacing the array notifies; changes to existing entries do not.
            Me.RaisePropertyChanged("OnBehalfOf")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Raised synchronously on the setter's thread, so a slow handler delays the
            ' assignment's return.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
