' Holds one bond status entry as an object that XmlSerializer reads and writes: a status date, a
' type code, a location code, free comment text and a current-status flag. The four ordered child
' values become XML elements, while the flag becomes an attribute on the enclosing element. Each
' setter stores its value and then calls RaisePropertyChanged with the property's own name, so
' bound listeners see every assignment.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' As an anonymous XML type it has no schema type name of its own, and its content is written
''' inline inside whichever parent element refers to it.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class CaseInformationBondBondStatus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Date is a value type, so an unset status date holds Date.MinValue rather than Nothing and is
    ''' still written out.
    ''' </summary>
    Private bondStatusDateField As Date
    
    Private bondStatusTypeTextField As BondStatusTypeCodeTextType
    
    Private bondStatusLocationTextField As BondStatusLocationCodeTextType
    
    Private bondStatusCommentField As String
    
    Private currentStatusIndicatorField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property BondStatusDate() As Date
        Get
            Return Me.bondStatusDateField
        End Get
        Set
            ' DataType "date" makes XmlSerializer write only the calendar date, so any time of day
            ' stored here is lost on a round trip through XML.
            Me.bondStatusDateField = value
            Me.RaisePropertyChanged("BondStatusDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property BondStatusTypeText() As BondStatusTypeCodeTextType
        Get
            Return Me.bondStatusTypeTextField
        End Get
        Set
            Me.bondStatusTypeTextField = value
            Me.RaisePropertyChanged("BondStatusTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property BondStatusLocationText() As BondStatusLocationCodeTextType
        Get
            Return Me.bondStatusLocationTextField
        End Get
        Set
            Me.bondStatusLocationTextField = value
            Me.RaisePropertyChanged("BondStatusLocationText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property BondStatusComment() As String
        Get
            Return Me.bondStatusCommentField
        End Get
        Set
            ' A Nothing comment makes XmlSerializer omit the element entirely, while an empty
            ' string still produces an empty element.
            Me.bondStatusCommentField = value
            Me.RaisePropertyChanged("BondStatusComment")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentStatusIndicator() As Boolean
        Get
            Return Me.currentStatusIndicatorField
        End Get
        Set
            ' This is an attribute with no default value, so False is always written explicitly
            ' and never left out.
            Me.currentStatusIndicatorField = value
            Me.RaisePropertyChanged("currentStatusIndicator")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The event fires on every assignment, even when the new value equals the old one, and
        ' with no subscribers RaiseEvent does nothing.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
