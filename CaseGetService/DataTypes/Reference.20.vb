' These classes map elements of a court XML schema to objects that XmlSerializer reads and writes.
' Each property is backed by a private field, and its setter stores the value and raises
' PropertyChanged with the property's own name. A hearing or trial setting holds exactly one
' outcome in Item, and the serializer picks the Cancelled, Held or Rescheduled class from the
' element name. A rescheduled outcome points to its replacement setting by a key attribute,
' subject parties are grouped by role into arrays, and a case-party relation pairs a party key
' with a connection code. Setters do no validation, so null values are stored as given.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class HearingTrialSettingTypeSetting
    Inherits SettingType
    
    ''' <summary>
    ''' Typed as Object, so the compiler accepts any value here, but XmlSerializer can only write an
    ''' object whose runtime type is one of the three classes listed on Item and throws an
    ''' InvalidOperationException for any other.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' Together these attributes form a choice. On read, the element name picks the class to
    ''' create: a Held element yields a HearingTrialSettingTypeSettingHeld in Item. On write, the
    ''' runtime type of Item picks the element name. All three share Order 0 because only one of
    ''' them fills that position.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Cancelled", GetType(HearingTrialSettingTypeSettingCancelled), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("Held", GetType(HearingTrialSettingTypeSettingHeld), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("Rescheduled", GetType(HearingTrialSettingTypeSettingRescheduled), Order:=0)>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            ' This class declares neither RaisePropertyChanged nor PropertyChanged, so the
            ' notification goes through the member inherited from SettingType.
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class HearingTrialSettingTypeSettingCancelled
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field holds a coded cancellation reason, kept apart from the free-text comment in the
    ''' next field.
    ''' </summary>
    Private cancelledReasonTextField As HearingSettingCancellationReasonCodeTextType
    
    Private cancelledCommentTextField As String
    
    ''' <summary>
    ''' Order 0 makes the reason element come before the comment element, which has Order 1;
    ''' swapping the values would change the element sequence in the written XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CancelledReasonText() As HearingSettingCancellationReasonCodeTextType
        Get
            Return Me.cancelledReasonTextField
        End Get
        Set
            Me.cancelledReasonTextField = value
            Me.RaisePropertyChanged("CancelledReasonText")
        End Set
    End Property
    
    ''' <summary>
    ''' This plain string is written as element text, and a null value leaves the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CancelledCommentText() As String
        Get
            Return Me.cancelledCommentTextField
        End Get
        Set
            Me.cancelledCommentTextField = value
            Me.RaisePropertyChanged("CancelledCommentText")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners such as bound UI or change trackers subscribe here. Each setter in this class
    ''' raises the event after the field is already updated, so a handler that reads the property
    ''' sees the new value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This method is Protected so a derived class can raise the event for its own properties. The
    ''' sender is always Me, and the argument is the property name that the caller passes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' VB's RaiseEvent does nothing when no handler is attached, so setters that run during
        ' deserialization, before anyone subscribes, only allocate the event argument.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class HearingTrialSettingTypeSettingHeld
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These three fields describe a hearing that took place: a coded hearing type, a coded court
    ''' reporter and a free-text result comment.
    ''' </summary>
    Private hearingTypeTextField As HearingTypeCodeTextType
    
    Private courtReporterField As CourtReporterCodeTextType
    
    Private hearingResultCommentTextField As String
    
    ''' <summary>
    ''' The Order values 0, 1 and 2 fix the element sequence as HearingTypeText, CourtReporter and
    ''' HearingResultCommentText, in that order, whatever order the properties were set in.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property HearingTypeText() As HearingTypeCodeTextType
        Get
            Return Me.hearingTypeTextField
        End Get
        Set
            Me.hearingTypeTextField = value
            Me.RaisePropertyChanged("HearingTypeText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CourtReporter() As CourtReporterCodeTextType
        Get
            Return Me.courtReporterField
        End Get
        Set
            Me.courtReporterField = value
            Me.RaisePropertyChanged("CourtReporter")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property HearingResultCommentText() As String
        Get
            Return Me.hearingResultCommentTextField
        End Get
        Set
            Me.hearingResultCommentTextField = value
            Me.RaisePropertyChanged("HearingResultCommentText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This method is the same notification helper as in the Cancelled class. Each class that
    ''' inherits from Object declares its own copy, because it has no shared base to inherit one
    ''' from.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class HearingTrialSettingTypeSettingRescheduled
    Inherits RescheduledType
    
    ''' <summary>
    ''' This field holds the link to the setting that replaces this one. The other rescheduling data
    ''' comes from RescheduledType, whose members XmlSerializer writes before the members declared
    ''' here.
    ''' </summary>
    Private newSettingReferenceField As HearingTrialSettingTypeSettingRescheduledNewSettingReference
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property NewSettingReference() As HearingTrialSettingTypeSettingRescheduledNewSettingReference
        Get
            Return Me.newSettingReferenceField
        End Get
        Set
            Me.newSettingReferenceField = value
            ' The notification goes through the RaisePropertyChanged inherited from
            ' RescheduledType, because this class declares none of its own.
            Me.RaisePropertyChanged("NewSettingReference")
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class HearingTrialSettingTypeSettingRescheduledNewSettingReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field holds the key of the new setting. It is only a reference, so looking up the
    ''' setting it names is up to the caller.
    ''' </summary>
    Private settingKeyField As String
    
    ''' <summary>
    ''' XmlAttribute makes this value an attribute of the NewSettingReference element instead of a
    ''' child element, and XmlSerializer leaves the attribute out when the string is null.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property settingKey() As String
        Get
            Return Me.settingKeyField
        End Get
        Set
            Me.settingKeyField = value
            Me.RaisePropertyChanged("settingKey")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class SubjectParties
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each role has its own array. Because the properties use XmlElement without XmlArray, the
    ''' items are written as repeated sibling elements with no wrapper element around them.
    ''' </summary>
    Private caseDefendantField() As CaseDefendantType
    
    Private childDelinquentField() As ChildDelinquentType
    
    Private childNonDelinquentField() As ChildNonDelinquentType
    
    Private parentGuardianCustodianField() As ParentGuardianCustodianType
    
    Private casePetitionerPlaintiffField() As CasePetitionerPlaintiffType
    
    Private caseRespondentField() As CaseRespondentType
    
    ''' <summary>
    ''' The Order values 0 to 5 group the output by role. For example, two defendants and one
    ''' respondent are written as CaseDefendant, CaseDefendant and then CaseRespondent, even if the
    ''' respondent array was set first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CaseDefendant", Order:=0)>  _
    Public Property CaseDefendant() As CaseDefendantType()
        Get
            Return Me.caseDefendantField
        End Get
        Set
            ' Only the array reference is stored. Replacing or editing an element inside the
            ' existing array raises no PropertyChanged, and only assigning a new array does.
            Me.caseDefendantField = value
            Me.RaisePropertyChanged("CaseDefendant")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ChildDelinquent", Order:=1)>  _
    Public Property ChildDelinquent() As ChildDelinquentType()
        Get
            Return Me.childDelinquentField
        End Get
        Set
            Me.childDelinquentField = value
            Me.RaisePropertyChanged("ChildDelinquent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ChildNonDelinquent", Order:=2)>  _
    Public Property ChildNonDelinquent() As ChildNonDelinquentType()
        Get
            Return Me.childNonDelinquentField
        End Get
        Set
            Me.childNonDelinquentField = value
            Me.RaisePropertyChanged("ChildNonDelinquent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ParentGuardianCustodian", Order:=3)>  _
    Public Property ParentGuardianCustodian() As ParentGuardianCustodianType()
        Get
            Return Me.parentGuardianCustodianField
        End Get
        Set
            Me.parentGuardianCustodianField = value
            Me.RaisePropertyChanged("ParentGuardianCustodian")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("CasePetitionerPlaintiff", Order:=4)>  _
    Public Property CasePetitionerPlaintiff() As CasePetitionerPlaintiffType()
        Get
            Return Me.casePetitionerPlaintiffField
        End Get
        Set
            Me.casePetitionerPlaintiffField = value
            Me.RaisePropertyChanged("CasePetitionerPlaintiff")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("CaseRespondent", Order:=5)>  _
    Public Property CaseRespondent() As CaseRespondentType()
        Get
            Return Me.caseRespondentField
        End Get
        Set
            Me.caseRespondentField = value
            Me.RaisePropertyChanged("CaseRespondent")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The sender is Me and the argument carries the name that the setter passes. These names match
    ''' the property names exactly, so a binding keyed on the property name finds them.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CasePartyRelationType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field holds the party side of the relation. The party is identified by a key attribute
    ''' and is not embedded, so the same party can be referenced from several relations.
    ''' </summary>
    Private partyReferenceField As CasePartyRelationTypePartyReference
    
    Private partyCaseAssociationTextField As ExtendedPartyConnectionTypeCodeTextType
    
    ''' <summary>
    ''' Order 0 puts the party reference before the connection code, which has Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property PartyReference() As CasePartyRelationTypePartyReference
        Get
            Return Me.partyReferenceField
        End Get
        Set
            Me.partyReferenceField = value
            Me.RaisePropertyChanged("PartyReference")
        End Set
    End Property
    
    ''' <summary>
    ''' This code describes how the referenced party is connected to the case and is written after
    ''' PartyReference.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PartyCaseAssociationText() As ExtendedPartyConnectionTypeCodeTextType
        Get
            Return Me.partyCaseAssociationTextField
        End Get
        Set
            Me.partyCaseAssociationTextField = value
            Me.RaisePropertyChanged("PartyCaseAssociationText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CasePartyRelationTypePartyReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field holds the key that identifies the related party, kept as an unchecked string.
    ''' Matching it against a party's key is left to the caller.
    ''' </summary>
    Private partyKeyField As String
    
    ''' <summary>
    ''' The key is written as an attribute on the PartyReference element, so a relation serializes
    ''' as a PartyReference element carrying partyKey, followed by a PartyCaseAssociationText
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property partyKey() As String
        Get
            Return Me.partyKeyField
        End Get
        Set
            Me.partyKeyField = value
            Me.RaisePropertyChanged("partyKey")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
