' Defines data classes that XmlSerializer maps to and from court case XML for sentences,
' delinquency dispositions and charge adjudications. The serialization attributes fix element
' order, attribute placement and text content. Each object keeps its values in private fields, and
' every property setter stores the new value and then calls RaisePropertyChanged with that
' property's own name. Listeners therefore see each assignment, including those the serializer
' makes while filling an object during a read. Objects nest by reference: an adjudication holds
' Charges, which holds charge adjudications, each holding a charge and a disposition event. No
' setter validates its value or compares it with the old one.
Option Strict On
Option Explicit On



''' <summary>
''' AnonymousType:=true maps this class to a type declared inline inside its parent element in the
''' schema rather than to a named schema type. DebuggerStepThrough makes the debugger step over
''' these simple accessors.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DelinquencyDispositionComponentTypeDispositionConditionSet
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backs DispositionConditionElement. The element name on the property makes each array item a
    ''' separate DispositionConditionElement directly under this element, with no wrapper, and a
    ''' Nothing array writes no elements.
    ''' </summary>
    Private dispositionConditionElementField() As DelinquencyDispositionComponentTypeDispositionConditionSetDispositionConditionElement
    
    ''' <summary>
    ''' Uses the same unwrapped repeated-element mapping for RelatedParty, and Order 1 places these
    ''' elements after every DispositionConditionElement on output.
    ''' </summary>
    Private relatedPartyField() As RelatedPartyType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DispositionConditionElement", Order:=0)>  _
    Public Property DispositionConditionElement() As DelinquencyDispositionComponentTypeDispositionConditionSetDispositionConditionElement()
        Get
            ' Returns the stored array itself, so a caller who edits its items changes this object
            ' without any PropertyChanged notice.
            Return Me.dispositionConditionElementField
        End Get
        Set
            Me.dispositionConditionElementField = value
            ' Fires even when the same array is assigned again, since the setter only stores the
            ' reference and never compares it.
            Me.RaisePropertyChanged("DispositionConditionElement")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RelatedParty", Order:=1)>  _
    Public Property RelatedParty() As RelatedPartyType()
        Get
            Return Me.relatedPartyField
        End Get
        Set
            Me.relatedPartyField = value
            Me.RaisePropertyChanged("RelatedParty")
        End Set
    End Property
    
    ''' <summary>
    ''' Declaring the event makes VB create a hidden PropertyChangedEvent delegate field, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can raise the event for its own properties without declaring a
    ''' second event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate into a local before the test means that a handler removed on
        ' another thread between the check and the call cannot cause a null reference on
        ' invocation.
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the field is Nothing, and the change passes without notice.
        If (Not (changedHandler) Is Nothing) Then
            ' Calls each attached handler with this object as sender. Because the field was stored
            ' first, an exception thrown by a handler leaves the new value in place as it
            ' propagates out of the setter.
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DelinquencyDispositionComponentTypeDispositionConditionSetDispositionConditionElement
    Inherits DispositionConditionElementType
    
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AmendmentReasonSentenceTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the code attribute. Together with Value, instances serialize as one element that
    ''' carries a code attribute and a text body, pairing a coded value with readable text.
    ''' </summary>
    Private codeField As String
    
    ''' <summary>
    ''' XmlText on Value makes this the element's character data rather than a child element, so a
    ''' Nothing value yields an element with only its attribute.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            ' A Nothing code omits the attribute from the output entirely.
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
            Me.valueField = value
            ' The event fires after the store, so a handler that reads Value sees the new text.
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SentenceEventTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Has the same code-attribute and text-content shape as
    ''' AmendmentReasonSentenceTypeCodeTextType but is a separate type, so the two cannot be swapped
    ''' in properties typed as either.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    ''' Each class repeats this raiser because each inherits straight from Object and has no shared
    ''' base to hold it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Serializable(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseGetSentenceDispositionType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CaseGetSentenceAdjudicationType)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CaseGetSentenceDelinquencyDispositionEventType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backs PronouncedDate. As a value type with no Specified switch, it is written on every
    ''' serialization, so an unset object emits the default Date. DataType date also writes only the
    ''' calendar day and drops any time portion.
    ''' </summary>
    Private pronouncedDateField As Date
    
    ''' <summary>
    ''' Orders 0 to 3 fix the output sequence as PronouncedDate, SentenceEventText,
    ''' PronouncingJudge, AmendedReasonText. XmlSerializer requires Order on every element member of
    ''' a class once any member uses it.
    ''' </summary>
    Private sentenceEventTextField As SentenceEventTypeCodeTextType
    
    Private pronouncingJudgeField As JudicialOfficialType
    
    ''' <summary>
    ''' AmendedReasonText repeats once per array item with no wrapper element, and a Nothing array
    ''' writes none.
    ''' </summary>
    Private amendedReasonTextField() As AmendmentReasonSentenceTypeCodeTextType
    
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
    
    ''' <summary>
    ''' The classes named in the XmlInclude attributes, including CaseGetSentenceAdjudicationType,
    ''' share this event. The XmlInclude entries let XmlSerializer accept those subclasses where
    ''' this base type is declared and mark them with an xsi:type attribute.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected access is what lets CaseGetSentenceAdjudicationType's setters use this raiser.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CaseGetSentenceAdjudicationType
    Inherits CaseGetSentenceDelinquencyDispositionEventType
    
    ''' <summary>
    ''' Element Order restarts at 0 here. XmlSerializer writes the base class's four elements first,
    ''' then Charges, SentenceDispositionDetail and the two history references.
    ''' </summary>
    Private chargesField As CaseGetSentenceAdjudicationTypeCharges
    
    ''' <summary>
    ''' Writes one unwrapped SentenceDispositionDetail element per array item.
    ''' </summary>
    Private sentenceDispositionDetailField() As CaseGetSentenceAdjudicationTypeSentenceDispositionDetail
    
    Private sentenceEventHistoryReferenceField As CaseGetSentenceAdjudicationTypeSentenceEventHistoryReference
    
    Private sentenceHistoryReferenceField As CaseGetSentenceAdjudicationTypeSentenceHistoryReference
    
    ''' <summary>
    ''' Serialized as an attribute of schema type positiveInteger but held as a String. Nothing in
    ''' this class checks that the text is a positive whole number, and a Nothing value leaves the
    ''' attribute out.
    ''' </summary>
    Private sentenceDelinquencyDispositionKeyField As String
    
    ''' <summary>
    ''' A plain string attribute with no DataType, unlike the disposition key beside it.
    ''' </summary>
    Private sentenceEventKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Charges() As CaseGetSentenceAdjudicationTypeCharges
        Get
            Return Me.chargesField
        End Get
        Set
            Me.chargesField = value
            ' These setters call the inherited raiser, so listeners attached through the base
            ' class's event also receive these property names.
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
            Me.RaisePropertyChanged("sentenceEventKey")
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CaseGetSentenceAdjudicationTypeCharges
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backs ChargeDisposition, written as one ChargeDisposition element per
    ''' CaseGetChargeAdjudicationType, ahead of SentenceChargeSeverityLevel.
    ''' </summary>
    Private chargeDispositionField() As CaseGetChargeAdjudicationType
    
    ''' <summary>
    ''' Holds a single value for the whole Charges container rather than one per ChargeDisposition
    ''' item.
    ''' </summary>
    Private sentenceChargeSeverityLevelField As OffenseSeverityLevelTypeCodeTextType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ChargeDisposition", Order:=0)>  _
    Public Property ChargeDisposition() As CaseGetChargeAdjudicationType()
        Get
            Return Me.chargeDispositionField
        End Get
        Set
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            ' As in the other classes, handlers run only after the field has changed, so a
            ' listener reading ChargeDisposition sees the replacement array.
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CaseGetChargeAdjudicationType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Charge, DispositionEvent and ChildSubject are written in that order, and any of them left as
    ''' Nothing omits its element rather than writing an empty one.
    ''' </summary>
    Private chargeField As CaseGetChargeType
    
    Private dispositionEventField As CaseGetDispositionEventType
    
    Private childSubjectField As CaseGetChargeAdjudicationTypeChildSubject
    
    ''' <summary>
    ''' chargeKey is the only attribute in this class. Like sentenceDelinquencyDispositionKey, it is
    ''' typed positiveInteger in the schema but stored as unchecked String text.
    ''' </summary>
    Private chargeKeyField As String
    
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
            Me.chargeKeyField = value
            Me.RaisePropertyChanged("chargeKey")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            ' The field is already updated when handlers run, so an exception from one leaves the
            ' new value stored.
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
