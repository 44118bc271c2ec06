Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetChargeAdjudicationTypeChildSubject
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backs Item, whose two XmlElement attributes form a choice. The serializer writes a
    ''' ChildNonDelinquentType value as a ChildNonDelinquent element and a ChildDelinquentType value
    ''' as a ChildDelinquent element, and on reading it picks the type from the element name. Both
    ''' share Order 0 because they are alternatives at the same position, and a null value writes
    ''' neither element.
    ''' </summary>
    Private itemField As PartyDetailType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ChildNonDelinquent", GetType(ChildNonDelinquentType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ChildDelinquent", GetType(ChildDelinquentType), Order:=0)>  _
    Public Property Item() As PartyDetailType
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            ' Raised on every assignment, even when the same value is set again; with no handlers
            ' attached, RaiseEvent does nothing.
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners such as data bindings attach here; the argument carries only the property name, so
    ''' a listener must read the property again to get the new value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is this instance, which lets one handler serve several objects of this class
        ' and tell them apart.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetSentenceAdjudicationTypeSentenceDispositionDetail
    Inherits DispositionComponentType
    
    ''' <summary>
    ''' Serialized as repeated DispositionConditionElement siblings with no wrapper element, because
    ''' the property uses XmlElement rather than XmlArray; a null array writes none of them.
    ''' </summary>
    Private dispositionConditionElementField() As DispositionConditionElementType
    
    ''' <summary>
    ''' XmlSerializer writes the members inherited from DispositionComponentType before these, so
    ''' this status element comes after both the base content and the condition elements.
    ''' </summary>
    Private dispositionComponentStatusField As StatusType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DispositionConditionElement", Order:=0)>  _
    Public Property DispositionConditionElement() As DispositionConditionElementType()
        Get
            Return Me.dispositionConditionElementField
        End Get
        Set
            Me.dispositionConditionElementField = value
            ' RaisePropertyChanged is not declared in this class, so the call resolves to the
            ' member inherited from DispositionComponentType; renaming or removing it there breaks
            ' this setter.
            Me.RaisePropertyChanged("DispositionConditionElement")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property DispositionComponentStatus() As StatusType
        Get
            Return Me.dispositionComponentStatusField
        End Get
        Set
            Me.dispositionComponentStatusField = value
            Me.RaisePropertyChanged("DispositionComponentStatus")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetSentenceAdjudicationTypeSentenceEventHistoryReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept as free text; unlike the positiveInteger keys elsewhere in this file, no schema data
    ''' type is attached to this attribute.
    ''' </summary>
    Private sentenceEventKeyField As String
    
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
    
    ''' <summary>
    ''' Each reference class that derives directly from Object declares its own event and raiser,
    ''' since there is no base type to inherit them from.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetSentenceAdjudicationTypeSentenceHistoryReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declared with XML type positiveInteger but held as a String, so code that needs arithmetic
    ''' or ordering must parse it; comparing the text directly puts "10" before "9".
    ''' </summary>
    Private sentenceDelinquencyDispositionKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property sentenceDelinquencyDispositionKey() As String
        Get
            Return Me.sentenceDelinquencyDispositionKeyField
        End Get
        Set
            ' The field is set before the event so handlers that read the property see the updated
            ' key.
            Me.sentenceDelinquencyDispositionKeyField = value
            Me.RaisePropertyChanged("sentenceDelinquencyDispositionKey")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so derived types could raise the event for their own properties; the name passed
    ''' must match the property exactly for listeners that filter by name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetSentenceDispositionType
    Inherits CaseGetSentenceDelinquencyDispositionEventType
    
    ''' <summary>
    ''' Holds the Charges element, the first of this class's own children; the members inherited
    ''' from CaseGetSentenceDelinquencyDispositionEventType come before it in the XML.
    ''' </summary>
    Private chargesField As CaseGetSentenceDispositionTypeCharges
    
    ''' <summary>
    ''' Written as repeated SentenceDispositionDetail siblings with no wrapper; the element type is
    ''' the detail class declared at the end of this file, not the adjudication detail class above.
    ''' </summary>
    Private sentenceDispositionDetailField() As CaseGetSentenceDispositionTypeSentenceDispositionDetail
    
    ''' <summary>
    ''' Typed as the disposition-specific reference class, not the adjudication one declared above,
    ''' so an instance of the latter cannot be assigned here.
    ''' </summary>
    Private sentenceEventHistoryReferenceField As CaseGetSentenceDispositionTypeSentenceEventHistoryReference
    
    ''' <summary>
    ''' Order 3 places this element last among the child elements, after
    ''' SentenceEventHistoryReference.
    ''' </summary>
    Private sentenceHistoryReferenceField As CaseGetSentenceDispositionTypeSentenceHistoryReference
    
    ''' <summary>
    ''' Written as an XML attribute named sentenceDelinquencyDispositionKey on this element, with
    ''' the same name and positiveInteger type as the attribute on the standalone history reference
    ''' class above.
    ''' </summary>
    Private sentenceDelinquencyDispositionKeyField As String
    
    ''' <summary>
    ''' The attribute name comes from the member name, so renaming the property changes the XML
    ''' attribute and breaks documents that use the existing name.
    ''' </summary>
    Private sentenceEventKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Charges() As CaseGetSentenceDispositionTypeCharges
        Get
            Return Me.chargesField
        End Get
        Set
            Me.chargesField = value
            Me.RaisePropertyChanged("Charges")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SentenceDispositionDetail", Order:=1)>  _
    Public Property SentenceDispositionDetail() As CaseGetSentenceDispositionTypeSentenceDispositionDetail()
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
    Public Property SentenceEventHistoryReference() As CaseGetSentenceDispositionTypeSentenceEventHistoryReference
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
    Public Property SentenceHistoryReference() As CaseGetSentenceDispositionTypeSentenceHistoryReference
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetSentenceDispositionTypeCharges
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as repeated ChargeDisposition siblings inside Charges, each one a named
    ''' CaseGetChargeDispositionType.
    ''' </summary>
    Private chargeDispositionField() As CaseGetChargeDispositionType
    
    ''' <summary>
    ''' Follows all ChargeDisposition elements in the output because of its Order of 1; a null value
    ''' omits it.
    ''' </summary>
    Private sentenceChargeSeverityLevelField As OffenseSeverityLevelTypeCodeTextType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ChargeDisposition", Order:=0)>  _
    Public Property ChargeDisposition() As CaseGetChargeDispositionType()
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
    
    ''' <summary>
    ''' Same event pattern as the other classes that derive directly from Object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetChargeDispositionType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Charge, DispositionEvent and CaseDefendant are written in that sequence because of Orders 0
    ''' through 2; a null value omits its element.
    ''' </summary>
    Private chargeField As CaseGetChargeType
    
    Private dispositionEventField As CaseGetDispositionEventType
    
    Private caseDefendantField As CaseDefendantType
    
    ''' <summary>
    ''' Backs the chargeKey attribute, typed positiveInteger in XML but stored as text.
    ''' </summary>
    Private chargeKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Charge() As CaseGetChargeType
        Get
            Return Me.chargeField
        End Get
        Set
            ' Replacing the charge object raises Charge, but edits made inside the assigned
            ' CaseGetChargeType raise no event on this instance.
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
    Public Property CaseDefendant() As CaseDefendantType
        Get
            Return Me.caseDefendantField
        End Get
        Set
            ' As with the other child objects, only replacing the defendant reference notifies
            ' listeners; changes inside it do not.
            Me.caseDefendantField = value
            Me.RaisePropertyChanged("CaseDefendant")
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
    
    ''' <summary>
    ''' The property name string is passed literally, so it must be kept in step when a property is
    ''' renamed, or listeners stop matching it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetSentenceDispositionTypeSentenceDispositionDetail
    Inherits DispositionComponentType
    
    ''' <summary>
    ''' Has the same fields and order as the adjudication detail class above, but the two are
    ''' separate anonymous types tied to different parent elements, so a change to one does not
    ''' carry over to the other.
    ''' </summary>
    Private dispositionConditionElementField() As DispositionConditionElementType
    
    Private dispositionComponentStatusField As StatusType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DispositionConditionElement", Order:=0)>  _
    Public Property DispositionConditionElement() As DispositionConditionElementType()
        Get
            Return Me.dispositionConditionElementField
        End Get
        Set
            ' RaisePropertyChanged resolves to the DispositionComponentType member, as in the
            ' adjudication detail class.
            Me.dispositionConditionElementField = value
            Me.RaisePropertyChanged("DispositionConditionElement")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property DispositionComponentStatus() As StatusType
        Get
            Return Me.dispositionComponentStatusField
        End Get
        Set
            ' The status element follows the condition elements; assigning Nothing omits it from
            ' the output.
            Me.dispositionComponentStatusField = value
            Me.RaisePropertyChanged("DispositionComponentStatus")
        End Set
    End Property
End Class
