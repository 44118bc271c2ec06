' Declares XML-serializable message classes for a service that either pushes its responses to an
' address or holds them for the client to pull, plus empty classes that only carry an XML type
' name and namespace for complaint, attorney, address and person-description types. HoldResponse
' or ResponseTo picks the delivery mode. A PullRequestXml sends a RetrievalCode, and the
' PullReplyXml echoes that code along with the held message, its MessageID and counts. The
' MessageID text then goes into a ReleaseRequestXml, which may also carry a production time
' attribute. Every setter stores its value before raising PropertyChanged with the property name.
' PersonDriverLicenseIDType offers the same event to its subclasses.
Option Strict On
Option Explicit On

' Classes of the CriminalComplaintService reference that its other files use and that the first
' commit did not hold, written with only the members that are used.

''' <summary>
''' Sent as a message header in pull mode: the service holds its responses under RetrievalCode.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/")>  _
Partial Public Class HoldResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until assigned. With Nothing the header carries no RetrievalCode element, and
    ''' reading a header without that element leaves it Nothing.
    ''' </summary>
    Private retrievalCodeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property RetrievalCode() As String
        Get
            ' Returns the stored text as is. No trimming or format check happens on either side of
            ' this property.
            Return Me.retrievalCodeField
        End Get
        Set
            Me.retrievalCodeField = value
            ' The field is already updated when this fires, so handlers read the new code. It
            ' fires on every assignment, even when the text is unchanged.
            Me.RaisePropertyChanged("RetrievalCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared with Implements, so code that only knows INotifyPropertyChanged receives this same
    ''' event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent is a no-op when no handler is attached. An object that XmlSerializer is
        ' filling through these setters has nothing subscribed yet, so reading it raises nothing.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
''' <summary>
''' Sent as a message header in push mode: the address the service sends its responses to.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/")>  _
Partial Public Class ResponseTo
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The push target as text. It is not parsed or checked as a URI here, so a malformed address
    ''' only shows up where it is used.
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
            ' The literal must equal the property name. Renaming Address without changing this
            ' string would leave listeners watching a name that is never raised.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/")>  _
Partial Public Class PullRequestXml
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing writes a PullRequestXml that contains no RetrievalCode element.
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
''' Reply to a pull: the held message in MessageXml with its ID, how often it was pulled (written
''' only while MessagePulledCountSpecified is True) and how many other messages remain held.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/")>  _
Partial Public Class PullReplyXml
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Order 0, so this code is written first. The full sequence is RetrievalCode,
    ''' RemainingMessagesCount, MessageID, MessagePulledCount, MessageXml.
    ''' </summary>
    Private retrievalCodeField As String
    
    ''' <summary>
    ''' A value type with no Specified companion, so it is always written, 0 included. A reply
    ''' lacking it reads as 0, so zero and missing cannot be told apart.
    ''' </summary>
    Private remainingMessagesCountField As Integer
    
    ''' <summary>
    ''' Typed xs:anyURI in the XML but held as an unchecked String. This is the text a later
    ''' ReleaseRequestXml.MessageID names.
    ''' </summary>
    Private messageIDField As String
    
    ''' <summary>
    ''' Has meaning only together with messagePulledCountSpecifiedField. XmlSerializer pairs a
    ''' member with the Boolean named after it plus Specified.
    ''' </summary>
    Private messagePulledCountField As Integer
    
    ''' <summary>
    ''' False by default, so a freshly built reply writes no MessagePulledCount even when the count
    ''' is set. With count 2 and the flag True, the element is written with 2. Reading a reply that
    ''' contains the element sets the flag True.
    ''' </summary>
    Private messagePulledCountSpecifiedField As Boolean
    
    ''' <summary>
    ''' Held by reference. Nothing means no MessageXml element is written, and after reading it is
    ''' Nothing when the reply had none.
    ''' </summary>
    Private messageXmlField As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property RetrievalCode() As String
        Get
            Return Me.retrievalCodeField
        End Get
        Set
            ' Echoed in the reply at Order 0. Comparing it with the code that was sent shows which
            ' hold this reply answers.
            Me.retrievalCodeField = value
            Me.RaisePropertyChanged("RetrievalCode")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property MessagePulledCount() As Integer
        Get
            ' Returns the last stored value whether or not MessagePulledCountSpecified is True.
            ' After reading a reply without the element it is 0, so check the flag before relying
            ' on it.
            Return Me.messagePulledCountField
        End Get
        Set
            Me.messagePulledCountField = value
            Me.RaisePropertyChanged("MessagePulledCount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MessagePulledCountSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML. It only decides whether MessagePulledCount
            ' is written.
            Return Me.messagePulledCountSpecifiedField
        End Get
        Set
            Me.messagePulledCountSpecifiedField = value
            ' Raises its own notification, separate from MessagePulledCount, so a listener must
            ' watch both names to track what will actually be written.
            Me.RaisePropertyChanged("MessagePulledCountSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property MessageXml() As System.Xml.XmlElement
        Get
            Return Me.messageXmlField
        End Get
        Set
            ' Stores the caller's XmlElement itself, not a copy, so later edits to that element
            ' change this reply without raising PropertyChanged.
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
''' Tells the service that the held message with MessageID has been processed and can be released.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/")>  _
Partial Public Class ReleaseRequestXml
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stored unchecked. The release names the held message by this text, so it should be the
    ''' MessageID read from PullReplyXml, unchanged.
    ''' </summary>
    Private messageIDField As String
    
    ''' <summary>
    ''' A Date with no DataType, so it is written as an xs:dateTime attribute. Until assigned it
    ''' holds the default Date value, midnight on 1 January of year 1.
    ''' </summary>
    Private messageProducedDateTimeField As Date
    
    ''' <summary>
    ''' messageProducedDateTime is written only while this flag is True, and reading an input that
    ''' has the attribute sets it True. This keeps an unset time from going out as the default Date.
    ''' </summary>
    Private messageProducedDateTimeSpecifiedField As Boolean
    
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property messageProducedDateTime() As Date
        Get
            ' Returns the stored Date even when the flag is False. After reading an input without
            ' the attribute, it holds the default Date rather than a real time.
            Return Me.messageProducedDateTimeField
        End Get
        Set
            Me.messageProducedDateTimeField = value
            ' Setting the time does not set messageProducedDateTimeSpecified. Both must be
            ' assigned for the attribute to appear in the output.
            Me.RaisePropertyChanged("messageProducedDateTime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property messageProducedDateTimeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML. It only steers whether the time attribute
            ' is written.
            Return Me.messageProducedDateTimeSpecifiedField
        End Get
        Set
            Me.messageProducedDateTimeSpecifiedField = value
            Me.RaisePropertyChanged("messageProducedDateTimeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A no-op when no one has subscribed. The sender passed to handlers is this request
        ' object.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
''' <summary>
''' The body of the reply to a release request.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02/")>  _
Partial Public Class ReleaseReplyXml
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class ComplaintChargeType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class AttorneyBarNumberType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class AddressUSStandardType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class TelephoneNumberBaseType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CountryTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class MaritalStatusCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class ForeignLanguageTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class LanguageTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonIDType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonSSNIDType
    Inherits Object
End Class
''' <summary>
''' DefendantTypePersonAssignedIDDetailsPersonDriverLicenseID raises its changes through this
''' class's RaisePropertyChanged.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonDriverLicenseIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' RaisePropertyChanged below is Protected, so only this class and its subclasses can fire the
    ''' event. Outside code can only subscribe to it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Does nothing when no handler is attached. For a subclass instance the sender is that
        ' subclass object, so handlers can cast it to the derived type.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonFBIIDType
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
Partial Public Class PersonOtherIDType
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
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonHeightMeasureType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonWeightMeasureType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class EyeColorTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class HairColorTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class GenderTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class EthnicTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class RaceTypeCodeTextType
    Inherits Object
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class PersonPhysicalFeatureType
    Inherits Object
End Class
