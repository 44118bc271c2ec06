' Defines data classes that XmlSerializer maps to and from elements and attributes in one shared
' XML namespace: a race code with text, a physical feature entry, surety and cash bonds, and a
' bond number. Each class keeps its values in private fields behind public properties. Every
' setter stores the new value first and then raises PropertyChanged with the property's name, so
' listeners read the updated value. PersonPhysicalFeatureType nests a
' PhysicalDetailsTypeCodeTextType; the other classes hold only strings and doubles. With Option
' Strict Off, implicit narrowing conversions and late binding compile in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Pairs a short code with its readable text. For an instance with code "X" and Value "Y", the
''' serializer writes &lt;Name code="X"&gt;Y&lt;/Name&gt;, where the element name comes from the
''' property that refers to this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class RaceTypeCodeTextType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Written as an XML attribute on the enclosing element rather than as a child element. A
    ''' Nothing value omits the attribute entirely.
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
    
    ''' <summary>
    ''' XmlText makes this the element's inner text. A type can have only one such member, which is
    ''' why the code travels separately as an attribute.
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
    
    ''' <summary>
    ''' Shared by every setter in this class. Nothing happens when no handler is attached, so
    ''' property assignment works the same with or without subscribers.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the hidden delegate field behind the PropertyChanged event.
        ' Copying it to a local means that a handler removed between the null check and the call
        ' cannot turn the call into a null reference.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class PersonPhysicalFeatureType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private personPhysicalFeatureTextField As PhysicalDetailsTypeCodeTextType
    
    Private personPhysicalFeatureCommentTextField As String
    
    ''' <summary>
    ''' With IsNullable true, a Nothing value is still written as an element marked xsi:nil="true"
    ''' instead of being left out. A reader therefore sees an explicit empty feature, not an absent
    ''' one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property PersonPhysicalFeatureText() As PhysicalDetailsTypeCodeTextType
        Get
            Return Me.personPhysicalFeatureTextField
        End Get
        Set
            Me.personPhysicalFeatureTextField = value
            Me.RaisePropertyChanged("PersonPhysicalFeatureText")
        End Set
    End Property
    
    ''' <summary>
    ''' Order values fix the child element sequence on output and the expected sequence on input.
    ''' Once one member uses Order, XmlSerializer requires it on every element member of the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PersonPhysicalFeatureCommentText() As String
        Get
            Return Me.personPhysicalFeatureCommentTextField
        End Get
        Set
            Me.personPhysicalFeatureCommentTextField = value
            Me.RaisePropertyChanged("PersonPhysicalFeatureCommentText")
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

''' <summary>
''' Has the same code-attribute plus text shape as RaceTypeCodeTextType. It serves as the type of
''' PersonPhysicalFeatureText, so a feature element carries its code as an attribute and its
''' description as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class PhysicalDetailsTypeCodeTextType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As String
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            ' The setter raises the event even when the new value equals the old one, so each
            ' assignment notifies listeners.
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Describes a bond backed by a guarantor. The elements come out in the order guarantor text, then
''' amount, then comment, as set by Order 0 to 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SuretyBondType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private suretyBondGuarantorTextField As String
    
    Private bondAmountField As Double
    
    Private suretyBondCommentField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property SuretyBondGuarantorText() As String
        Get
            Return Me.suretyBondGuarantorTextField
        End Get
        Set
            Me.suretyBondGuarantorTextField = value
            Me.RaisePropertyChanged("SuretyBondGuarantorText")
        End Set
    End Property
    
    ''' <summary>
    ''' Because Double is a value type with no companion Specified flag, BondAmount is always
    ''' serialized. An unset amount is written as 0, so a missing amount cannot be told apart from
    ''' zero; 2500.5 would be written as 2500.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property BondAmount() As Double
        Get
            Return Me.bondAmountField
        End Get
        Set
            Me.bondAmountField = value
            Me.RaisePropertyChanged("BondAmount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property SuretyBondComment() As String
        Get
            Return Me.suretyBondCommentField
        End Get
        Set
            Me.suretyBondCommentField = value
            Me.RaisePropertyChanged("SuretyBondComment")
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

''' <summary>
''' Holds only an amount, which serializes as a single BondAmount child element. Left unset, it is
''' written as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CashBondType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private bondAmountField As Double
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class BondNumberType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Wrapping the identifier in its own type puts it inside an ID child element, so a bond number
    ''' appears as a container element holding &lt;ID&gt;. The identifier is not stored as the
    ''' container's own text.
    ''' </summary>
    Private idField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            ' A Nothing ID leaves out the ID element and produces an empty container element.
            Me.RaisePropertyChanged("ID")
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
