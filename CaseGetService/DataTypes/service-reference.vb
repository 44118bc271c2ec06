' Defines XML-serializable option flags that a request can carry to choose which case details to
' include, all in one fixed schema namespace and each written as an anonymous element type inside
' its parent. Four wrapper classes pair a SelectedIndicator flag with an Options child that holds
' finer include flags, while CaseOptionsTypeChargeOptions holds flags directly. Every property
' setter stores its value and then calls the class's own RaisePropertyChanged, which notifies
' INotifyPropertyChanged listeners such as data bindings. Flags with a DefaultValue are written
' only when True, while flags with a Specified companion are written only when a caller also sets
' that companion to True.
Option Strict On
Option Explicit On



'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CaseOptionsTypeChargeOptions
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Value for IncludePriorVersionsIndicator, which XmlSerializer writes only while
    ''' includePriorVersionsIndicatorFieldSpecified is True, so a False here and "not sent" are told
    ''' apart on the wire only through that companion.
    ''' </summary>
    Private includePriorVersionsIndicatorField As Boolean
    
    ''' <summary>
    ''' XmlSerializer reads and sets this through IncludePriorVersionsIndicatorSpecified: it starts
    ''' False, so a new object omits the element, and reading XML that contains the element sets it
    ''' to True.
    ''' </summary>
    Private includePriorVersionsIndicatorFieldSpecified As Boolean
    
    ''' <summary>
    ''' The initializer matches the DefaultValue(false) on its property, and XmlSerializer skips the
    ''' element while the value equals that default, so a False is never written and a reader that
    ''' finds no element keeps False from this line.
    ''' </summary>
    Private includeDisposedIndicatorField As Boolean = false
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property IncludePriorVersionsIndicator() As Boolean
        Get
            Return Me.includePriorVersionsIndicatorField
        End Get
        Set
            ' Assigning the value leaves the Specified flag untouched: setting True here without
            ' also setting IncludePriorVersionsIndicatorSpecified to True still leaves the element
            ' out of the XML.
            Me.includePriorVersionsIndicatorField = value
            ' Raised on every assignment, even when the new value equals the old one, so listeners
            ' can see repeated notifications.
            Me.RaisePropertyChanged("IncludePriorVersionsIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludePriorVersionsIndicatorSpecified() As Boolean
        Get
            Return Me.includePriorVersionsIndicatorFieldSpecified
        End Get
        Set
            ' XmlIgnore on this property keeps the flag itself out of the XML; it only steers
            ' whether IncludePriorVersionsIndicator is written.
            Me.includePriorVersionsIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("IncludePriorVersionsIndicatorSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1), _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property IncludeDisposedIndicator() As Boolean
        Get
            Return Me.includeDisposedIndicatorField
        End Get
        Set
            ' With DefaultValue(false), setting True makes the element appear in the output and
            ' setting False removes it, without any Specified flag.
            Me.includeDisposedIndicatorField = value
            Me.RaisePropertyChanged("IncludeDisposedIndicator")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the event's hidden backing delegate, which VB names PropertyChangedEvent, into a
        ' local so that the null test and the call use the same handler list even if a handler is
        ' removed on another thread in between.
        Dim propertyChanged1 As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Is binds tighter than Not, so this tests that the handler is not Nothing; with no
        ' subscribers the backing field is Nothing and calling it would throw.
        If (Not (propertyChanged1) Is Nothing) Then
            ' The string passed is the public property name, which binding code matches exactly,
            ' so a misspelt name would quietly stop updates for that property.
            propertyChanged1(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CaseOptionsTypeChargeDispositions
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' False by default and, through DefaultValue(false), left out of the XML unless set to True,
    ''' so an unselected section adds no element.
    ''' </summary>
    Private selectedIndicatorField As Boolean = false
    
    ''' <summary>
    ''' Nothing until a caller assigns an instance; XmlSerializer writes no Options element for a
    ''' Nothing reference, so the attorney flag below travels only once this is set.
    ''' </summary>
    Private optionsField As CaseOptionsTypeChargeDispositionsOptions
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0), _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property SelectedIndicator() As Boolean
        Get
            Return Me.selectedIndicatorField
        End Get
        Set
            ' A True value puts SelectedIndicator in the output as element 0, ahead of Options, as
            ' the Order values require.
            Me.selectedIndicatorField = value
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Options() As CaseOptionsTypeChargeDispositionsOptions
        Get
            Return Me.optionsField
        End Get
        Set
            ' Keeps the assigned object itself, so later edits to it change what this wrapper
            ' serializes; those edits raise the child's own PropertyChanged, not this one's.
            Me.optionsField = value
            Me.RaisePropertyChanged("Options")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same snapshot-and-check pattern as in CaseOptionsTypeChargeOptions, kept per class
        ' because each class declares its own event.
        Dim propertyChanged1 As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged1) Is Nothing) Then
            propertyChanged1(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CaseOptionsTypeChargeDispositionsOptions
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Carried only when includeAttorneysIndicatorFieldSpecified is True, so a caller asking for
    ''' attorneys sets both this value and the Specified companion.
    ''' </summary>
    Private includeAttorneysIndicatorField As Boolean
    
    ''' <summary>
    ''' Starts False, so a fresh options object serializes as an empty element until the companion
    ''' is set.
    ''' </summary>
    Private includeAttorneysIndicatorFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property IncludeAttorneysIndicator() As Boolean
        Get
            Return Me.includeAttorneysIndicatorField
        End Get
        Set
            ' Does not touch the Specified companion; both need setting for the element to be
            ' written.
            Me.includeAttorneysIndicatorField = value
            Me.RaisePropertyChanged("IncludeAttorneysIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeAttorneysIndicatorSpecified() As Boolean
        Get
            Return Me.includeAttorneysIndicatorFieldSpecified
        End Get
        Set
            ' Setting this True while the value stays False writes an explicit False element,
            ' which is distinct from leaving the element out.
            Me.includeAttorneysIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("IncludeAttorneysIndicatorSpecified")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Snapshot of the handler list so that the check and the invoke below agree.
        Dim propertyChanged1 As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged1) Is Nothing) Then
            propertyChanged1(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CaseOptionsTypeCourtDecisions
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' DefaultValue(false) keeps an unselected decisions section out of the XML.
    ''' </summary>
    Private selectedIndicatorField As Boolean = false
    
    ''' <summary>
    ''' Nothing by default, so no Options element is written until one is assigned, and neither
    ''' party nor attorney flags are sent.
    ''' </summary>
    Private optionsField As CaseOptionsTypeCourtDecisionsOptions
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0), _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property SelectedIndicator() As Boolean
        Get
            Return Me.selectedIndicatorField
        End Get
        Set
            Me.selectedIndicatorField = value
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Options() As CaseOptionsTypeCourtDecisionsOptions
        Get
            Return Me.optionsField
        End Get
        Set
            ' Replacing the reference drops any flags set on the earlier options object from this
            ' wrapper's output.
            Me.optionsField = value
            Me.RaisePropertyChanged("Options")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same snapshot-and-check pattern used by every class here.
        Dim propertyChanged1 As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged1) Is Nothing) Then
            propertyChanged1(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CaseOptionsTypeCourtDecisionsOptions
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Uses the DefaultValue rule: written only when True, as element 0.
    ''' </summary>
    Private includePartiesIndicatorField As Boolean = false
    
    ''' <summary>
    ''' Uses the Specified rule instead: written as element 1 only while
    ''' includeAttorneysIndicatorFieldSpecified is True, whatever its value.
    ''' </summary>
    Private includeAttorneysIndicatorField As Boolean
    
    ''' <summary>
    ''' Companion read through IncludeAttorneysIndicatorSpecified; False on a new object.
    ''' </summary>
    Private includeAttorneysIndicatorFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0), _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property IncludePartiesIndicator() As Boolean
        Get
            Return Me.includePartiesIndicatorField
        End Get
        Set
            ' For example, setting True with the other two left at defaults gives an Options
            ' element holding only IncludePartiesIndicator.
            Me.includePartiesIndicatorField = value
            Me.RaisePropertyChanged("IncludePartiesIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property IncludeAttorneysIndicator() As Boolean
        Get
            Return Me.includeAttorneysIndicatorField
        End Get
        Set
            ' Setting this alone writes nothing; IncludeAttorneysIndicatorSpecified must also be
            ' True.
            Me.includeAttorneysIndicatorField = value
            Me.RaisePropertyChanged("IncludeAttorneysIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeAttorneysIndicatorSpecified() As Boolean
        Get
            Return Me.includeAttorneysIndicatorFieldSpecified
        End Get
        Set
            ' XmlIgnore keeps this companion out of the XML itself; reading XML that contains
            ' IncludeAttorneysIndicator sets it to True.
            Me.includeAttorneysIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("IncludeAttorneysIndicatorSpecified")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Snapshot of the handler list, as in the classes above.
        Dim propertyChanged1 As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged1) Is Nothing) Then
            propertyChanged1(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CaseOptionsTypeInterimConditionsOrder
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Omitted from output while False, through DefaultValue(false).
    ''' </summary>
    Private selectedIndicatorField As Boolean = false
    
    ''' <summary>
    ''' When Nothing, no Options element is written, so IncludePartiesIndicator is never sent.
    ''' </summary>
    Private optionsField As CaseOptionsTypeInterimConditionsOrderOptions
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0), _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property SelectedIndicator() As Boolean
        Get
            Return Me.selectedIndicatorField
        End Get
        Set
            Me.selectedIndicatorField = value
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Options() As CaseOptionsTypeInterimConditionsOrderOptions
        Get
            Return Me.optionsField
        End Get
        Set
            ' Stores the reference as given; an empty options object still writes an Options
            ' element with no children.
            Me.optionsField = value
            Me.RaisePropertyChanged("Options")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same snapshot-and-check pattern as the other classes.
        Dim propertyChanged1 As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged1) Is Nothing) Then
            propertyChanged1(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CaseOptionsTypeInterimConditionsOrderOptions
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class's only flag; with DefaultValue(false) an options object left at False serializes
    ''' with no child elements.
    ''' </summary>
    Private includePartiesIndicatorField As Boolean = false
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0), _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property IncludePartiesIndicator() As Boolean
        Get
            Return Me.includePartiesIndicatorField
        End Get
        Set
            ' Notification follows the store, so listeners reading the property see the new value.
            Me.includePartiesIndicatorField = value
            Me.RaisePropertyChanged("IncludePartiesIndicator")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Snapshot of the handler list before the null test.
        Dim propertyChanged1 As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged1) Is Nothing) Then
            propertyChanged1(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CaseOptionsTypeJuvenileInterimPlacementOrder
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Omitted from the XML while False, as in the other wrappers.
    ''' </summary>
    Private selectedIndicatorField As Boolean = false
    
    ''' <summary>
    ''' Nothing until assigned, and XmlSerializer writes no Options element for it.
    ''' </summary>
    Private optionsField As CaseOptionsTypeJuvenileInterimPlacementOrderOptions
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0), _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property SelectedIndicator() As Boolean
        Get
            Return Me.selectedIndicatorField
        End Get
        Set
            ' Raises SelectedIndicator only; the Options child keeps its own separate listeners.
            Me.selectedIndicatorField = value
            Me.RaisePropertyChanged("SelectedIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Options() As CaseOptionsTypeJuvenileInterimPlacementOrderOptions
        Get
            Return Me.optionsField
        End Get
        Set
            ' Stores the reference without raising anything on the child object.
            Me.optionsField = value
            Me.RaisePropertyChanged("Options")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same snapshot-and-check pattern used throughout.
        Dim propertyChanged1 As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged1) Is Nothing) Then
            propertyChanged1(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
