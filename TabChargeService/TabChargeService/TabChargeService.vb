' Plain data classes that XmlSerializer maps to and from XML: envelopes for asking for and
' receiving pulled messages by retrieval code, a response address, and offence details for blood
' alcohol level, overweight measure and speeding. Every property setter stores the value in its
' private backing field and then raises PropertyChanged with that property's name. It does this on
' every assignment, even when the new value equals the old one. Optional value-type members are
' paired with a Boolean Specified property that the serializer checks on write and sets on read,
' so callers must set both together. Order numbers on elements fix the sequence of child elements
' the serializer writes.
Option Strict Off
Option Explicit On

    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/IS/02/")>  _
    Partial Public Class ReleaseRequestXml
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Held as a plain String; the anyURI data type only names the schema type for the
        ''' serializer, and the setter does not check the value's form.
        ''' </summary>
        Private messageIDField As String
        
        ''' <summary>
        ''' A Date can never be Nothing, so an unset value reads as Date.MinValue;
        ''' messageProducedDateTimeFieldSpecified is what tells a real value from that default.
        ''' </summary>
        Private messageProducedDateTimeField As Date
        
        ''' <summary>
        ''' Backs messageProducedDateTimeSpecified; it stays False until a caller or the serializer
        ''' sets it, so by default the date attribute is left out of the XML.
        ''' </summary>
        Private messageProducedDateTimeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI", Order:=0)>  _
        Public Property MessageID() As String
            Get
                Return Me.messageIDField
            End Get
            Set
                ' The field is stored before the event fires, so a handler that reads the property
                ' back inside its callback sees the new value.
                Me.messageIDField = value
                Me.RaisePropertyChanged("MessageID")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the element rather than a child element; its lower-case name
        ''' becomes the attribute name as it stands.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property messageProducedDateTime() As Date
            Get
                Return Me.messageProducedDateTimeField
            End Get
            Set
                Me.messageProducedDateTimeField = value
                Me.RaisePropertyChanged("messageProducedDateTime")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds it by the name
        ''' pattern member name plus Specified. Setting messageProducedDateTime alone is not enough:
        ''' unless this is True the attribute is not written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property messageProducedDateTimeSpecified() As Boolean
            Get
                Return Me.messageProducedDateTimeFieldSpecified
            End Get
            Set
                Me.messageProducedDateTimeFieldSpecified = value
                Me.RaisePropertyChanged("messageProducedDateTimeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event gives VB a hidden PropertyChangedEvent delegate field, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first, so a handler removed on another thread
            ' between the test and the call cannot leave the invocation pointing at Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and nothing is raised; this is the
            ' normal case when the object only feeds the serializer.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/IS/02/")>  _
    Partial Public Class PullReplyXml
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The same retrieval code a PullRequestXml carries. It is written first among the child
        ''' elements because of Order 0.
        ''' </summary>
        Private retrievalCodeField As String
        
        ''' <summary>
        ''' Has no Specified partner, so the serializer always writes it; an unset count goes out as
        ''' 0 and cannot be told apart from a true zero.
        ''' </summary>
        Private remainingMessagesCountField As Integer
        
        Private messageIDField As String
        
        ''' <summary>
        ''' Unlike RemainingMessagesCount, this count is optional. It is written only when
        ''' MessagePulledCountSpecified is True, so a 0 here with the flag False produces no element
        ''' at all.
        ''' </summary>
        Private messagePulledCountField As Integer
        
        Private messagePulledCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a DOM node instead of a typed object, so the content of the pulled message is not
        ''' mapped to any class here and is not checked by this type.
        ''' </summary>
        Private messageXmlField As System.Xml.XmlElement
        
        Private messageProducedDateTimeField As Date
        
        Private messageProducedDateTimeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property RetrievalCode() As String
            Get
                Return Me.retrievalCodeField
            End Get
            Set
                Me.retrievalCodeField = value
                Me.RaisePropertyChanged("RetrievalCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Order values 0 to 4 set the element sequence RetrievalCode, RemainingMessagesCount,
        ''' MessageID, MessagePulledCount, MessageXml. Renumbering them changes the order the
        ''' serializer writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property RemainingMessagesCount() As Integer
            Get
                Return Me.remainingMessagesCountField
            End Get
            Set
                Me.remainingMessagesCountField = value
                Me.RaisePropertyChanged("RemainingMessagesCount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI", Order:=2)>  _
        Public Property MessageID() As String
            Get
                Return Me.messageIDField
            End Get
            Set
                Me.messageIDField = value
                Me.RaisePropertyChanged("MessageID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property MessagePulledCount() As Integer
            Get
                Return Me.messagePulledCountField
            End Get
            Set
                Me.messagePulledCountField = value
                Me.RaisePropertyChanged("MessagePulledCount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MessagePulledCountSpecified() As Boolean
            Get
                Return Me.messagePulledCountFieldSpecified
            End Get
            Set
                Me.messagePulledCountFieldSpecified = value
                Me.RaisePropertyChanged("MessagePulledCountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places the message body after all the counters and IDs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property MessageXml() As System.Xml.XmlElement
            Get
                Return Me.messageXmlField
            End Get
            Set
                ' Only the reference is stored, so later edits a caller makes to the same
                ' XmlElement show up here and in any XML written afterwards.
                Me.messageXmlField = value
                Me.RaisePropertyChanged("MessageXml")
            End Set
        End Property
        
        ''' <summary>
        ''' As in ReleaseRequestXml, the date is an attribute, and it is emitted only when
        ''' messageProducedDateTimeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property messageProducedDateTime() As Date
            Get
                Return Me.messageProducedDateTimeField
            End Get
            Set
                Me.messageProducedDateTimeField = value
                Me.RaisePropertyChanged("messageProducedDateTime")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property messageProducedDateTimeSpecified() As Boolean
            Get
                Return Me.messageProducedDateTimeFieldSpecified
            End Get
            Set
                Me.messageProducedDateTimeFieldSpecified = value
                Me.RaisePropertyChanged("messageProducedDateTimeSpecified")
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/IS/02/")>  _
    Partial Public Class PullRequestXml
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only child element of this request; the produced date travels as an optional
        ''' attribute beside it.
        ''' </summary>
        Private retrievalCodeField As String
        
        Private messageProducedDateTimeField As Date
        
        Private messageProducedDateTimeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property RetrievalCode() As String
            Get
                Return Me.retrievalCodeField
            End Get
            Set
                Me.retrievalCodeField = value
                Me.RaisePropertyChanged("RetrievalCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same rule as the other message classes: the date attribute goes out only
        ''' when the matching Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property messageProducedDateTime() As Date
            Get
                Return Me.messageProducedDateTimeField
            End Get
            Set
                Me.messageProducedDateTimeField = value
                Me.RaisePropertyChanged("messageProducedDateTime")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property messageProducedDateTimeSpecified() As Boolean
            Get
                Return Me.messageProducedDateTimeFieldSpecified
            End Get
            Set
                Me.messageProducedDateTimeFieldSpecified = value
                Me.RaisePropertyChanged("messageProducedDateTimeSpecified")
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/IS/02/")>  _
    Partial Public Class ResponseTo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A single optional child element; when Address is Nothing the serializer writes no
        ''' Address element.
        ''' </summary>
        Private addressField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
                Me.RaisePropertyChanged("Address")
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
    Partial Public Class BACStatusTypeCodeTextType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Mapped to an XML attribute while Value becomes the element's text. For example, code "A"
        ''' with Value "text" under a parent property named Status is written as an element Status
        ''' with attribute code="A" and inner text "text".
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
        ''' XmlText puts this string directly inside the element as character data, with no wrapper
        ''' element of its own.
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
    Partial Public Class BloodAlcoholConcentrationType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Decimal can't be Nothing, so an unset level reads as 0. LevelSpecified decides whether
        ''' the Level element is written, and the serializer sets it True when it reads one.
        ''' </summary>
        Private levelField As Decimal
        
        Private levelFieldSpecified As Boolean
        
        Private statusField As BACStatusTypeCodeTextType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Level() As Decimal
            Get
                Return Me.levelField
            End Get
            Set
                Me.levelField = value
                Me.RaisePropertyChanged("Level")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True with Level; without it a measured level, even a non-zero one, is
        ''' dropped from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LevelSpecified() As Boolean
            Get
                Return Me.levelFieldSpecified
            End Get
            Set
                Me.levelFieldSpecified = value
                Me.RaisePropertyChanged("LevelSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable True, a Status of Nothing is still written as an empty element marked
        ''' xsi:nil="true" rather than left out. Readers must expect that nil element as well as a
        ''' filled one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Status() As BACStatusTypeCodeTextType
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
    Partial Public Class VehicleOverweightMeasureType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The unit is an enum written as an XML attribute; being a value type, it needs
        ''' measureUnitTextSpecified to be written.
        ''' </summary>
        Private measureUnitTextField As WeightMeasurementUnitTextType
        
        Private measureUnitTextFieldSpecified As Boolean
        
        Private valueField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property measureUnitText() As WeightMeasurementUnitTextType
            Get
                Return Me.measureUnitTextField
            End Get
            Set
                Me.measureUnitTextField = value
                Me.RaisePropertyChanged("measureUnitText")
            End Set
        End Property
        
        ''' <summary>
        ''' While this is False, the unit attribute is omitted even when measureUnitText holds a
        ''' non-default enum value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property measureUnitTextSpecified() As Boolean
            Get
                Return Me.measureUnitTextFieldSpecified
            End Get
            Set
                Me.measureUnitTextFieldSpecified = value
                Me.RaisePropertyChanged("measureUnitTextSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The measured weight is the element's text. It is kept as a String because the
        ''' positiveInteger schema type has no fixed-size numeric match; the setter does not check
        ''' that the text is a positive whole number.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="positiveInteger")>  _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3")>  _
    Partial Public Class SpeedingType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The posted and observed speeds are kept as Strings under the positiveInteger schema
        ''' type. Compare them only after parsing to numbers: as strings, "9" sorts after "55".
        ''' </summary>
        Private postedSpeedMeasureField As String
        
        Private observedSpeedMeasureField As String
        
        ''' <summary>
        ''' Order 0 and 1 make PostedSpeedMeasure come before ObservedSpeedMeasure in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger", Order:=0)>  _
        Public Property PostedSpeedMeasure() As String
            Get
                Return Me.postedSpeedMeasureField
            End Get
            Set
                Me.postedSpeedMeasureField = value
                Me.RaisePropertyChanged("PostedSpeedMeasure")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here ties this value to PostedSpeedMeasure; any check that the observed speed is
        ''' above the posted one must be done by the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger", Order:=1)>  _
        Public Property ObservedSpeedMeasure() As String
            Get
                Return Me.observedSpeedMeasureField
            End Get
            Set
                Me.observedSpeedMeasureField = value
                Me.RaisePropertyChanged("ObservedSpeedMeasure")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The same raise pattern as the other classes. Handlers run on the thread that made the
        ''' assignment, including the serializer's thread during reads.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
