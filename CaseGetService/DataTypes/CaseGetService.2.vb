' These classes hold sentence-event data from case records and are mapped to and from XML by
' XmlSerializer. XmlElement attributes become child elements, XmlAttribute attributes become
' attributes, and XmlText becomes element text. Each property setter stores its value in a private
' backing field, then calls RaisePropertyChanged with the property's own name so bound listeners
' can refresh. CaseGetSentenceAdjudicationType extends the delinquency-disposition event type. Its
' Charges element holds an array of CaseGetChargeAdjudicationType, and each of those ties a charge
' to a disposition event and a child subject. The Order values fix the sequence in which elements
' are written and expected when read.
Option Strict Off
Option Explicit On

Imports System


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class SentenceEventTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the code attribute; while it is Nothing the attribute is left out of the written XML.
    ''' </summary>
    Private codeField As String
    
    ''' <summary>
    ''' Holds the element's text content, not a child element.
    ''' </summary>
    Private valueField As String
    
    ''' <summary>
    ''' XmlSerializer needs this public parameterless constructor to build instances while reading;
    ''' every field starts as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            ' The setter has no equality check, so assigning the same value again still raises
            ' PropertyChanged.
            Me.codeField = value
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            ' Changing the text content raises the notification under the name "Value", which
            ' matches the property name exactly.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The event's delegate is copied into a local before the test. A handler removed on another
    ''' thread between the test and the call then cannot cause a null invocation.
    ''' PropertyChangedEvent is the hidden field Visual Basic creates for the event, and it is
    ''' Nothing when no one has subscribed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseGetSentenceAdjudicationType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseGetSentenceDispositionType))>  _
Partial Public Class CaseGetSentenceDelinquencyDispositionEventType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Date is a value type, so this field is never Nothing; an unset date is written as
    ''' 0001-01-01. DataType date writes only the date part.
    ''' </summary>
    Private pronouncedDateField As Date
    
    ''' <summary>
    ''' Holds a coded-text object whose code is an attribute and whose description is element text.
    ''' </summary>
    Private sentenceEventTextField As SentenceEventTypeCodeTextType
    
    Private pronouncingJudgeField As JudicialOfficialType
    
    ''' <summary>
    ''' Each array item is written as a separate AmendedReasonText element with no wrapper element;
    ''' a Nothing array writes none.
    ''' </summary>
    Private amendedReasonTextField() As AmendmentReasonSentenceTypeCodeTextType
    
    ''' <summary>
    ''' Through XmlInclude on this class, a reference typed as this base can be written as either
    ''' subclass, with an xsi:type attribute naming it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property PronouncedDate() As Date
        Get
            Return Me.pronouncedDateField
        End Get
        Set
            Me.pronouncedDateField = value
            Me.RaisePropertyChanged("PronouncedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property SentenceEventText() As SentenceEventTypeCodeTextType
        Get
            Return Me.sentenceEventTextField
        End Get
        Set
            Me.sentenceEventTextField = value
            Me.RaisePropertyChanged("SentenceEventText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property PronouncingJudge() As JudicialOfficialType
        Get
            Return Me.pronouncingJudgeField
        End Get
        Set
            Me.pronouncingJudgeField = value
            Me.RaisePropertyChanged("PronouncingJudge")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AmendedReasonText", Order:=3)>  _
    Public Property AmendedReasonText() As AmendmentReasonSentenceTypeCodeTextType()
        Get
            Return Me.amendedReasonTextField
        End Get
        Set
            Me.amendedReasonTextField = value
            Me.RaisePropertyChanged("AmendedReasonText")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Declared Protected so subclasses such as CaseGetSentenceAdjudicationType raise change
    ''' notifications through this class's event instead of declaring their own.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetSentenceAdjudicationType
    Inherits CaseGetSentenceDelinquencyDispositionEventType
    
    ''' <summary>
    ''' When serialized, the inherited base-class elements come first and then this class's elements
    ''' in their own Order sequence, which restarts at 0.
    ''' </summary>
    Private chargesField As CaseGetSentenceAdjudicationTypeCharges
    
    ''' <summary>
    ''' Repeated SentenceDispositionDetail elements map into this array, one item per element.
    ''' </summary>
    Private sentenceDispositionDetailField() As CaseGetSentenceAdjudicationTypeSentenceDispositionDetail
    
    Private sentenceEventHistoryReferenceField As CaseGetSentenceAdjudicationTypeSentenceEventHistoryReference
    
    Private sentenceHistoryReferenceField As CaseGetSentenceAdjudicationTypeSentenceHistoryReference
    
    ''' <summary>
    ''' The XML type is positiveInteger but the value is held as a String, so this class enforces no
    ''' numeric range itself.
    ''' </summary>
    Private sentenceDelinquencyDispositionKeyField As String
    
    Private sentenceEventKeyField As String
    
    ''' <summary>
    ''' Calls the base constructor, so the inherited fields also start unset and the date starts at
    ''' its default.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Charges() As CaseGetSentenceAdjudicationTypeCharges
        Get
            Return Me.chargesField
        End Get
        Set
            Me.chargesField = value
            ' RaisePropertyChanged and the PropertyChanged event are inherited. A subscriber to
            ' this object's event therefore receives both base and derived property names.
            Me.RaisePropertyChanged("Charges")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SentenceDispositionDetail", Order:=1)>  _
    Public Property SentenceDispositionDetail() As CaseGetSentenceAdjudicationTypeSentenceDispositionDetail()
        Get
            Return Me.sentenceDispositionDetailField
        End Get
        Set
            Me.sentenceDispositionDetailField = value
            Me.RaisePropertyChanged("SentenceDispositionDetail")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property SentenceEventHistoryReference() As CaseGetSentenceAdjudicationTypeSentenceEventHistoryReference
        Get
            Return Me.sentenceEventHistoryReferenceField
        End Get
        Set
            Me.sentenceEventHistoryReferenceField = value
            Me.RaisePropertyChanged("SentenceEventHistoryReference")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property SentenceHistoryReference() As CaseGetSentenceAdjudicationTypeSentenceHistoryReference
        Get
            Return Me.sentenceHistoryReferenceField
        End Get
        Set
            Me.sentenceHistoryReferenceField = value
            Me.RaisePropertyChanged("SentenceHistoryReference")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property sentenceDelinquencyDispositionKey() As String
        Get
            Return Me.sentenceDelinquencyDispositionKeyField
        End Get
        Set
            Me.sentenceDelinquencyDispositionKeyField = value
            ' The raised name keeps the property's lower-case first letter; a listener matching
            ' names must use the same spelling.
            Me.RaisePropertyChanged("sentenceDelinquencyDispositionKey")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property sentenceEventKey() As String
        Get
            Return Me.sentenceEventKeyField
        End Get
        Set
            Me.sentenceEventKeyField = value
            ' sentenceEventKey has no DataType, so it is written as a plain string attribute.
            Me.RaisePropertyChanged("sentenceEventKey")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetSentenceAdjudicationTypeCharges
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AnonymousType means this class describes the inline content of the Charges element rather
    ''' than a named schema type. Each array item becomes its own ChargeDisposition element.
    ''' </summary>
    Private chargeDispositionField() As CaseGetChargeAdjudicationType
    
    ''' <summary>
    ''' Written after every ChargeDisposition element because of its Order value of 1.
    ''' </summary>
    Private sentenceChargeSeverityLevelField As OffenseSeverityLevelTypeCodeTextType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ChargeDisposition", Order:=0)>  _
    Public Property ChargeDisposition() As CaseGetChargeAdjudicationType()
        Get
            Return Me.chargeDispositionField
        End Get
        Set
            ' Replacing the array raises a notification, but changing an item inside the existing
            ' array does not, because the setter is not called.
            Me.chargeDispositionField = value
            Me.RaisePropertyChanged("ChargeDisposition")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property SentenceChargeSeverityLevel() As OffenseSeverityLevelTypeCodeTextType
        Get
            Return Me.sentenceChargeSeverityLevelField
        End Get
        Set
            Me.sentenceChargeSeverityLevelField = value
            Me.RaisePropertyChanged("SentenceChargeSeverityLevel")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This class has its own event and raiser because it inherits directly from Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseGetChargeAdjudicationType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The charge being adjudicated is written first, as Order 0.
    ''' </summary>
    Private chargeField As CaseGetChargeType
    
    ''' <summary>
    ''' The disposition event follows the charge, as Order 1.
    ''' </summary>
    Private dispositionEventField As CaseGetDispositionEventType
    
    ''' <summary>
    ''' The child subject is written last among the elements, as Order 2.
    ''' </summary>
    Private childSubjectField As CaseGetChargeAdjudicationTypeChildSubject
    
    ''' <summary>
    ''' Serialized as the chargeKey attribute. Like the other key attributes it is a positiveInteger
    ''' held as a String.
    ''' </summary>
    Private chargeKeyField As String
    
    ''' <summary>
    ''' The parameterless constructor lets XmlSerializer create each ChargeDisposition item while
    ''' filling the array.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Charge() As CaseGetChargeType
        Get
            Return Me.chargeField
        End Get
        Set
            Me.chargeField = value
            Me.RaisePropertyChanged("Charge")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property DispositionEvent() As CaseGetDispositionEventType
        Get
            Return Me.dispositionEventField
        End Get
        Set
            Me.dispositionEventField = value
            Me.RaisePropertyChanged("DispositionEvent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ChildSubject() As CaseGetChargeAdjudicationTypeChildSubject
        Get
            Return Me.childSubjectField
        End Get
        Set
            Me.childSubjectField = value
            Me.RaisePropertyChanged("ChildSubject")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property chargeKey() As String
        Get
            Return Me.chargeKeyField
        End Get
        Set
            ' Setting the key raises the notification under "chargeKey", keeping the lower-case
            ' spelling.
            Me.chargeKeyField = value
            Me.RaisePropertyChanged("chargeKey")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' A local copy of the delegate guards the call against a subscriber being removed between the
    ''' null test and the invocation.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
