' Declares XML-serializable message classes for a service that either pushes its responses to an
' address or holds them for the client to pull, plus empty classes that give other citation and
' person-identifier types their XML type name and namespace. HoldResponse or ResponseTo picks the
' delivery mode. The RetrievalCode links a hold to a later PullRequestXml. The MessageID read from
' a PullReplyXml is the text a ReleaseRequestXml carries. In every class that has members, each
' setter stores the value and then raises PropertyChanged with the property name, so bound
' listeners see every assignment.
Option Strict On
Option Explicit On

' Classes of the CitationService reference that its other files use and that the first commit
' did not hold, written with only the members that are used.

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
Partial Public Class CitationType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/CourtXML/3")>  _
Partial Public Class CitationChargeType
    Inherits Object
End Class
''' <summary>
''' Sent as a message header in pull mode: the service holds its responses under RetrievalCode.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/IS/02/")>  _
Partial Public Class HoldResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until set. A Nothing value writes no RetrievalCode element, and an input without
    ''' that element leaves it Nothing.
    ''' </summary>
    Private retrievalCodeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property RetrievalCode() As String
        Get
            Return Me.retrievalCodeField
        End Get
        Set
            ' Assigns before notifying, so a handler that reads RetrievalCode already sees the new
            ' value.
            Me.retrievalCodeField = value
            ' Raised on every assignment, even when the new value equals the old one. The string
            ' has to match the property name exactly, or listeners keyed on that name will not
            ' react.
            Me.RaisePropertyChanged("RetrievalCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements the interface event, so binding code that knows only INotifyPropertyChanged still
    ''' receives these notifications.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed.
        ' Handlers run synchronously on the thread that made the assignment.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
''' <summary>
''' Sent as a message header in push mode: the address the service sends its responses to.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/IS/02/")>  _
Partial Public Class ResponseTo
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept as plain text. It is not parsed or checked as an address or URI here.
    ''' </summary>
    Private addressField As String
    
    '''<remarks/>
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
''' <summary>
''' Asks for the oldest response held under RetrievalCode.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/IS/02/")>  _
Partial Public Class PullRequestXml
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Plain text with no format check. Nothing produces a request with no RetrievalCode element at
    ''' all.
    ''' </summary>
    Private retrievalCodeField As String
    
    '''<remarks/>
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
''' <summary>
''' The pulled response (MessageXml, none when nothing is held), how often it was pulled, and the
''' number of responses still held. MessagePulledCount is written only while MessagePulledCountSpecified is True.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/IS/02/")>  _
Partial Public Class PullReplyXml
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' An Integer with no Specified companion, so it is always written, 0 included. A reply lacking
    ''' the element reads back as 0, so a count of zero and a missing count look the same.
    ''' </summary>
    Private remainingMessagesCountField As Integer
    
    ''' <summary>
    ''' Typed xs:anyURI in the XML but stored as an unchecked String. Passing it unchanged to
    ''' ReleaseRequestXml.MessageID keeps the two identifiers equal.
    ''' </summary>
    Private messageIDField As String
    
    ''' <summary>
    ''' XmlSerializer pairs this with messagePulledCountSpecifiedField by the Specified naming rule.
    ''' The count is written only while the flag is True, and reading a MessagePulledCount element
    ''' sets the flag True. Example: count 3 with the flag False writes no element at all.
    ''' </summary>
    Private messagePulledCountField As Integer
    
    Private messagePulledCountSpecifiedField As Boolean
    
    ''' <summary>
    ''' A reference, so Nothing writes no MessageXml element, and a reply without one reads back as
    ''' Nothing.
    ''' </summary>
    Private messageXmlField As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property RemainingMessagesCount() As Integer
        Get
            Return Me.remainingMessagesCountField
        End Get
        Set
            Me.remainingMessagesCountField = value
            Me.RaisePropertyChanged("RemainingMessagesCount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI", Order:=1)>  _
    Public Property MessageID() As String
        Get
            ' The Order values fix the written sequence as RemainingMessagesCount, MessageID,
            ' MessagePulledCount, MessageXml.
            Return Me.messageIDField
        End Get
        Set
            Me.messageIDField = value
            Me.RaisePropertyChanged("MessageID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property MessagePulledCount() As Integer
        Get
            Return Me.messagePulledCountField
        End Get
        Set
            ' Setting the count alone does not get it written. MessagePulledCountSpecified must
            ' also be True.
            Me.messagePulledCountField = value
            Me.RaisePropertyChanged("MessagePulledCount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MessagePulledCountSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. It only decides whether
            ' MessagePulledCount is written.
            Return Me.messagePulledCountSpecifiedField
        End Get
        Set
            Me.messagePulledCountSpecifiedField = value
            Me.RaisePropertyChanged("MessagePulledCountSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property MessageXml() As System.Xml.XmlElement
        Get
            Return Me.messageXmlField
        End Get
        Set
            ' Stores the caller's XmlElement reference, not a copy, so later edits to that element
            ' change this reply without any PropertyChanged.
            Me.messageXmlField = value
            Me.RaisePropertyChanged("MessageXml")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
''' <summary>
''' Tells the service that the response with MessageID can be released.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/IS/02/")>  _
Partial Public Class ReleaseRequestXml
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stored unchecked. It names the held response to release, so it should carry the MessageID
    ''' text from the PullReplyXml unchanged.
    ''' </summary>
    Private messageIDField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI", Order:=0)>  _
    Public Property MessageID() As String
        Get
            Return Me.messageIDField
        End Get
        Set
            Me.messageIDField = value
            Me.RaisePropertyChanged("MessageID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' As in the other classes here, this is a no-op when nothing has subscribed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
''' <summary>
''' The body of the reply to a release request.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.judiciary.example/IS/02/")>  _
Partial Public Class ReleaseReplyXml
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonDriverLicenseIDType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonStateIDType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class VehicleLicensePlateType
    Inherits Object
End Class
