' Maps a support judgment and a writ of execution to and from court XML through XmlSerializer,
' covering their parties, award, costs, insurance duties and return details. Each class holds one
' private field per XML element or attribute and exposes it through a property. Each setter stores
' the value and then raises PropertyChanged with that property's name, so bound listeners hear of
' every assignment. JudgmentSupportType and WritOfExecutionType hold the nested classes, which the
' serializer walks in the order set by each element's Order value. No call order is required: the
' serializer or a caller may fill the properties in any sequence.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Top of the support judgment data. The XmlType namespace places every element of this type in the
''' CourtXML namespace, and Serializable also lets runtime formatters copy the whole object graph.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentSupportType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Code and text for the kind of support. A null value leaves the SupportTypeText element out
    ''' of the output.
    ''' </summary>
    Private supportTypeTextField As JudgmentSupportTypeCodeTextType
    
    ''' <summary>
    ''' The paying party, written as the ObligorPayor element. Its class adds a partyKey attribute
    ''' to the PartyNameType fields it inherits.
    ''' </summary>
    Private obligorPayorField As JudgmentSupportTypeObligorPayor
    
    ''' <summary>
    ''' The receiving party. It has the same shape as ObligorPayor but is a separate class, so the
    ''' two can change independently.
    ''' </summary>
    Private obligeePayeeField As JudgmentSupportTypeObligeePayee
    
    ''' <summary>
    ''' An array with no wrapper element: each item becomes its own OnBehalfOf element, so three
    ''' items give three sibling elements after ObligeePayee. A null or empty array writes none.
    ''' </summary>
    Private onBehalfOfField() As JudgmentSupportTypeOnBehalfOf
    
    ''' <summary>
    ''' A single award block. A null value omits the element, which also drops the Amount it would
    ''' have carried.
    ''' </summary>
    Private supportAwardField As JudgmentSupportTypeSupportAward
    
    ''' <summary>
    ''' Repeated Cost elements follow the same unwrapped array rule as OnBehalfOf, each holding one
    ''' cost type and one number.
    ''' </summary>
    Private costField() As JudgmentSupportTypeCost
    
    ''' <summary>
    ''' Medical and dental coverage use parallel but distinct classes. A null value here omits
    ''' MedicalInsurance entirely.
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
            Me.supportTypeTextField = Value
            ' The setter stores the value first and then notifies, so a handler reading
            ' SupportTypeText sees the new value. The event fires even when the same value is
            ' assigned again.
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
            Me.obligorPayorField = Value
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
            Me.obligeePayeeField = Value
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
            Me.onBehalfOfField = Value
            ' Assigning a new array raises the event. Changing an item inside the existing array
            ' does not, because only this setter calls RaisePropertyChanged.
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
            Me.supportAwardField = Value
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
            Me.costField = Value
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
            Me.medicalInsuranceField = Value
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
            Me.dentalInsuranceField = Value
            Me.RaisePropertyChanged("DentalInsurance")
        End Set
    End Property
    
    ''' <summary>
    ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means a handler removed on another thread between
        ' the check and the call cannot leave a null delegate to invoke.
        Dim handler As PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' The name comes from the setter as a string literal, so renaming a property without
            ' updating its literal would send listeners the old name.
            handler(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentSupportTypeObligorPayor
    Inherits PartyNameType
    
    ''' <summary>
    ''' The party key is kept as text. The positiveInteger data type sets the schema type of the
    ''' attribute, while the value itself stays a String, and null omits the attribute.
    ''' </summary>
    Private partyKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            Me.partyKeyField = Value
            ' This class declares no RaisePropertyChanged, so the call goes to the one inherited
            ' from PartyNameType, which must be accessible here for the class to compile.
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
Public Class JudgmentSupportTypeObligeePayee
    Inherits PartyNameType
    
    ''' <summary>
    ''' The payee's key follows the same rule as the payor's: it is held as text and written as a
    ''' positiveInteger attribute only when not null.
    ''' </summary>
    Private partyKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            Me.partyKeyField = Value
            ' Like the payor, this relies on the RaisePropertyChanged inherited from
            ' PartyNameType.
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
Public Class JudgmentSupportTypeOnBehalfOf
    Inherits PartyNameAddressPhoneEmailType
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentSupportTypeSupportAward
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Double is a value type with no Specified companion, so Amount is always written. An award
    ''' that was never set serializes as 0 rather than being left out.
    ''' </summary>
    Private amountField As Double
    
    ''' <summary>
    ''' The frequency that applies to Amount. MethodFrequencyText below uses the same code type for
    ''' the payment method instead.
    ''' </summary>
    Private amountFrequencyTextField As FrequencyTypeCodeTextType
    
    ''' <summary>
    ''' How the award is paid, written after AmountFrequencyText because of its Order of 2.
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
            Me.amountField = Value
            ' The notification fires for every assignment, including a value type being set to the
            ' same number.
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
            Me.amountFrequencyTextField = Value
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
            Me.methodTypeTextField = Value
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
            Me.methodFrequencyTextField = Value
            Me.RaisePropertyChanged("MethodFrequencyText")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each class in this set keeps its own copy of this helper, because classes that inherit
        ' from Object share no base to provide it.
        Dim handler As PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentSupportTypeCost
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The kind of cost, written first and ahead of the Percent or Amount element that follows it.
    ''' </summary>
    Private costTypeTextField As JudgmentSupportCostsCodeTextType
    
    ''' <summary>
    ''' A single Double holds the number for whichever of Percent or Amount the ItemElementName
    ''' choice names, so a Cost carries one of the two, never both.
    ''' </summary>
    Private itemField As Double
    
    ''' <summary>
    ''' Chooses the XML element name used for Item. The serializer reads it when writing and sets it
    ''' when reading.
    ''' </summary>
    Private itemElementNameField As ItemChoiceType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CostTypeText() As JudgmentSupportCostsCodeTextType
        Get
            Return Me.costTypeTextField
        End Get
        Set
            Me.costTypeTextField = Value
            Me.RaisePropertyChanged("CostTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Percent", GetType(Double), Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute("Amount", GetType(Double), Order:=1),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
    Public Property Item() As Double
        Get
            Return Me.itemField
        End Get
        Set
            ' Setting Item alone does not pick the element. For example, Item = 12.5 with
            ' ItemElementName set to the ItemChoiceType value named Amount writes an Amount
            ' element containing 12.5; the value named Percent writes a Percent element with the
            ' same number.
            Me.itemField = Value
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
            ' XmlIgnore keeps this property out of the XML despite its Order value. It exists only
            ' to steer the choice for Item.
            Me.itemElementNameField = Value
            Me.RaisePropertyChanged("ItemElementName")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The local copy guards against the delegate being cleared between the null test and the
        ' call.
        Dim handler As PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentSupportTypeMedicalInsurance
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The payor of medical coverage uses its own class, separate from the top-level ObligorPayor,
    ''' although both add a partyKey attribute to a PartyNameType base.
    ''' </summary>
    Private obligorPayorField As JudgmentSupportTypeMedicalInsuranceObligorPayor
    
    ''' <summary>
    ''' These items are the base type PartyNameAddressPhoneEmailType itself, not the
    ''' JudgmentSupportTypeOnBehalfOf subclass used at the top level. A null array writes no
    ''' OnBehalfOf elements.
    ''' </summary>
    Private onBehalfOfField() As PartyNameAddressPhoneEmailType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ObligorPayor() As JudgmentSupportTypeMedicalInsuranceObligorPayor
        Get
            Return Me.obligorPayorField
        End Get
        Set
            Me.obligorPayorField = Value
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
            Me.onBehalfOfField = Value
            Me.RaisePropertyChanged("OnBehalfOf")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' This helper is Protected, so only this class or a subclass can raise the event for a
        ' property.
        Dim handler As PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentSupportTypeMedicalInsuranceObligorPayor
    Inherits PartyNameType
    
    ''' <summary>
    ''' The same text-held positiveInteger key as the other payor classes, written as an attribute
    ''' only when not null.
    ''' </summary>
    Private partyKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            Me.partyKeyField = Value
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
Public Class JudgmentSupportTypeDentalInsurance
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The dental counterpart of the medical payor. It is kept as a separate type so each insurance
    ''' block serializes under its own anonymous type.
    ''' </summary>
    Private obligorPayorField As JudgmentSupportTypeDentalInsuranceObligorPayor
    
    ''' <summary>
    ''' Repeated OnBehalfOf elements for dental coverage. Each array item becomes one element.
    ''' </summary>
    Private onBehalfOfField() As PartyNameAddressPhoneEmailType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ObligorPayor() As JudgmentSupportTypeDentalInsuranceObligorPayor
        Get
            Return Me.obligorPayorField
        End Get
        Set
            Me.obligorPayorField = Value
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
            Me.onBehalfOfField = Value
            Me.RaisePropertyChanged("OnBehalfOf")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run on the thread that called the setter. Nothing here marshals the call
        ' elsewhere.
        Dim handler As PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudgmentSupportTypeDentalInsuranceObligorPayor
    Inherits PartyNameType
    
    ''' <summary>
    ''' The dental payor's key is held as a String, so no numeric range is checked when it is
    ''' assigned.
    ''' </summary>
    Private partyKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            Me.partyKeyField = Value
            Me.RaisePropertyChanged("partyKey")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class WritReturnedByCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The enumerated code written as the code attribute. It reaches the XML only when
    ''' codeSpecified is True.
    ''' </summary>
    Private codeField As WritReturnedByCodeType
    
    ''' <summary>
    ''' By XmlSerializer convention, the code attribute is written only while this flag is True, and
    ''' reading sets it True when the attribute is present. Setting code alone leaves the flag
    ''' False, so the attribute would be dropped.
    ''' </summary>
    Private codeFieldSpecified As Boolean
    
    ''' <summary>
    ''' XmlText makes this the element's inner text rather than a child element. A filled object
    ''' gives one element with a code attribute and a text body.
    ''' </summary>
    Private valueField As WritReturnedByTextType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As WritReturnedByCodeType
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = Value
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codeSpecified() As Boolean
        Get
            Return Me.codeFieldSpecified
        End Get
        Set
            Me.codeFieldSpecified = Value
            ' The flag raises its own notification, separate from code, so listeners see two
            ' events when both are set.
            Me.RaisePropertyChanged("codeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As WritReturnedByTextType
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = Value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The notification always carries this instance as the sender, whichever property changed.
        Dim handler As PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class WritTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The writ's type code. It is serialized only alongside a True codeSpecified, exactly as in
    ''' WritReturnedByCodeTextType.
    ''' </summary>
    Private codeField As WritTypeCodeType
    
    ''' <summary>
    ''' Leaving this False omits the code attribute even after code has been given a value.
    ''' </summary>
    Private codeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The text body of the WritTypeText element.
    ''' </summary>
    Private valueField As WritTypeTextType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As WritTypeCodeType
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = Value
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codeSpecified() As Boolean
        Get
            Return Me.codeFieldSpecified
        End Get
        Set
            Me.codeFieldSpecified = Value
            Me.RaisePropertyChanged("codeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As WritTypeTextType
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = Value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local, then testing it, avoids a null call if the last handler
        ' is removed concurrently.
        Dim handler As PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class WritOfExecutionType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private writTypeTextField As WritTypeCodeTextType
    
    ''' <summary>
    ''' DataType date writes only the calendar date and drops any time part. As a value type with no
    ''' Specified flag it is always written, so an unset writ gives Date.MinValue, shown as
    ''' 0001-01-01.
    ''' </summary>
    Private writIssuedDateField As Date
    
    ''' <summary>
    ''' A null comment omits the WritCommentText element. An empty string writes an empty element
    ''' instead.
    ''' </summary>
    Private writCommentTextField As String
    
    Private issuingJurisdictionTextField As CourtLocationCodeTextType
    
    ''' <summary>
    ''' A null value means no Returned element at all, so both the return date and ReturnedBy
    ''' disappear together.
    ''' </summary>
    Private returnedField As WritOfExecutionTypeReturned
    
    ''' <summary>
    ''' The writ's details, written last among the elements because of its Order of 5.
    ''' </summary>
    Private detailsField As WritOfExecutionTypeDetails
    
    ''' <summary>
    ''' An attribute on the writ element itself, not a child element. It is held as text and omitted
    ''' when null.
    ''' </summary>
    Private writOfExecutionKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property WritTypeText() As WritTypeCodeTextType
        Get
            Return Me.writTypeTextField
        End Get
        Set
            Me.writTypeTextField = Value
            Me.RaisePropertyChanged("WritTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property WritIssuedDate() As Date
        Get
            Return Me.writIssuedDateField
        End Get
        Set
            Me.writIssuedDateField = Value
            Me.RaisePropertyChanged("WritIssuedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property WritCommentText() As String
        Get
            Return Me.writCommentTextField
        End Get
        Set
            Me.writCommentTextField = Value
            Me.RaisePropertyChanged("WritCommentText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property IssuingJurisdictionText() As CourtLocationCodeTextType
        Get
            Return Me.issuingJurisdictionTextField
        End Get
        Set
            Me.issuingJurisdictionTextField = Value
            Me.RaisePropertyChanged("IssuingJurisdictionText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property Returned() As WritOfExecutionTypeReturned
        Get
            Return Me.returnedField
        End Get
        Set
            Me.returnedField = Value
            Me.RaisePropertyChanged("Returned")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property Details() As WritOfExecutionTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = Value
            Me.RaisePropertyChanged("Details")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property writOfExecutionKey() As String
        Get
            Return Me.writOfExecutionKeyField
        End Get
        Set
            Me.writOfExecutionKeyField = Value
            Me.RaisePropertyChanged("writOfExecutionKey")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Setters call this after storing their value, so handlers observe the updated state.
        Dim handler As PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class WritOfExecutionTypeReturned
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The same date rule as WritIssuedDate applies: only the date part is written, and an unset
    ''' value appears as 0001-01-01 because nothing can suppress it.
    ''' </summary>
    Private returnedDateField As Date
    
    ''' <summary>
    ''' Who returned the writ. A null value omits the element while ReturnedDate is still written.
    ''' </summary>
    Private returnedByField As WritOfExecutionTypeReturnedReturnedBy
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property ReturnedDate() As Date
        Get
            Return Me.returnedDateField
        End Get
        Set
            Me.returnedDateField = Value
            Me.RaisePropertyChanged("ReturnedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ReturnedBy() As WritOfExecutionTypeReturnedReturnedBy
        Get
            Return Me.returnedByField
        End Get
        Set
            Me.returnedByField = Value
            Me.RaisePropertyChanged("ReturnedBy")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The last copy of the helper follows the same pattern: take a local copy, test it for
        ' Nothing, then invoke it with this instance and the property name.
        Dim handler As PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
