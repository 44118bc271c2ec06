' Maps court case header XML, in the CourtXML/3 namespace, onto classes that XmlSerializer can
' read and write, and tells listeners about each change through INotifyPropertyChanged.
' CaseHeaderType holds the core header. CourtCaseHeaderType and CourtCaseHeaderGroupType each
' extend the class before them, so a group header carries all three layers of elements. The case
' status, flag, related-case and other-agency-number entries are held as arrays of small nested
' classes. Every setter stores its value and then raises PropertyChanged with the property's own
' name. Optional Boolean values are paired with a Specified flag that decides whether the element
' or attribute appears in the XML.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CourtCaseHeaderType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CourtCaseHeaderGroupType))>  _
Partial Public Class CaseHeaderType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class-level XmlInclude attributes name both derived header classes so the serializer
    ''' accepts them wherever a CaseHeaderType is declared. It then writes them with an xsi:type
    ''' marker and reads that marker back into the right subclass.
    ''' </summary>
    Private courtFileNumberField As CourtFileNumberType
    
    ''' <summary>
    ''' Kept as text even though the XML schema type is positiveInteger, so nothing in this class
    ''' checks that the value is a positive whole number.
    ''' </summary>
    Private caseCountyNumberField As String
    
    Private caseLocationTextField As CourtLocationCodeTextType
    
    Private baseCaseTypeTextField As String
    
    Private caseCategoryTextField As CaseCategoryCodeTextType
    
    Private caseTitleField As String
    
    Private caseTypeTextField As CaseTypeCodeTextType
    
    Private caseSubTypeTextField As CaseSubTypeCodeTextType
    
    ''' <summary>
    ''' A Date is a value type and has no Specified companion, so this element is always written; an
    ''' unset header sends Date.MinValue.
    ''' </summary>
    Private caseFiledDateTimeField As Date
    
    ''' <summary>
    ''' CaseIsConfidential and CaseIsSealed have no Specified flags, so both are always written, and
    ''' a document that leaves them out reads back as False.
    ''' </summary>
    Private caseIsConfidentialField As Boolean
    
    Private caseIsSealedField As Boolean
    
    Private caseIsRestrictedField As Boolean
    
    ''' <summary>
    ''' Tells the serializer whether CaseIsRestricted exists at all, since a plain Boolean cannot
    ''' hold "absent".
    ''' </summary>
    Private caseIsRestrictedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Null means no CaseStatus elements; an array of three produces three sibling CaseStatus
    ''' elements with no wrapper element.
    ''' </summary>
    Private caseStatusField() As CaseHeaderTypeCaseStatus
    
    Private allCountsDisposedField As Boolean
    
    Private allCountsDisposedFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CourtFileNumber() As CourtFileNumberType
        Get
            Return Me.courtFileNumberField
        End Get
        Set
            Me.courtFileNumberField = value
            ' The event fires on every assignment, even when the new value equals the old one; the
            ' name string must match the property name exactly, or bound listeners will not
            ' refresh.
            Me.RaisePropertyChanged("CourtFileNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger", Order:=1)>  _
    Public Property CaseCountyNumber() As String
        Get
            Return Me.caseCountyNumberField
        End Get
        Set
            ' No trimming or parsing happens here; whatever string is assigned is what gets
            ' serialized.
            Me.caseCountyNumberField = value
            Me.RaisePropertyChanged("CaseCountyNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property CaseLocationText() As CourtLocationCodeTextType
        Get
            Return Me.caseLocationTextField
        End Get
        Set
            Me.caseLocationTextField = value
            ' The Order values 0 to 13 set the sequence of this class's elements, which the
            ' schema's element sequence depends on, so renumbering reorders the XML.
            Me.RaisePropertyChanged("CaseLocationText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property BaseCaseTypeText() As String
        Get
            Return Me.baseCaseTypeTextField
        End Get
        Set
            Me.baseCaseTypeTextField = value
            Me.RaisePropertyChanged("BaseCaseTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property CaseCategoryText() As CaseCategoryCodeTextType
        Get
            Return Me.caseCategoryTextField
        End Get
        Set
            Me.caseCategoryTextField = value
            Me.RaisePropertyChanged("CaseCategoryText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property CaseTitle() As String
        Get
            Return Me.caseTitleField
        End Get
        Set
            Me.caseTitleField = value
            Me.RaisePropertyChanged("CaseTitle")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property CaseTypeText() As CaseTypeCodeTextType
        Get
            Return Me.caseTypeTextField
        End Get
        Set
            Me.caseTypeTextField = value
            Me.RaisePropertyChanged("CaseTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property CaseSubTypeText() As CaseSubTypeCodeTextType
        Get
            Return Me.caseSubTypeTextField
        End Get
        Set
            Me.caseSubTypeTextField = value
            Me.RaisePropertyChanged("CaseSubTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property CaseFiledDateTime() As Date
        Get
            Return Me.caseFiledDateTimeField
        End Get
        Set
            ' Assigning a Date copies the value, so later changes to the caller's variable do not
            ' reach this header.
            Me.caseFiledDateTimeField = value
            Me.RaisePropertyChanged("CaseFiledDateTime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property CaseIsConfidential() As Boolean
        Get
            Return Me.caseIsConfidentialField
        End Get
        Set
            ' False and absent look the same to a reader of this property, because the field
            ' starts False and the XML always carries it.
            Me.caseIsConfidentialField = value
            Me.RaisePropertyChanged("CaseIsConfidential")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property CaseIsSealed() As Boolean
        Get
            Return Me.caseIsSealedField
        End Get
        Set
            Me.caseIsSealedField = value
            Me.RaisePropertyChanged("CaseIsSealed")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property CaseIsRestricted() As Boolean
        Get
            Return Me.caseIsRestrictedField
        End Get
        Set
            ' Setting only CaseIsRestricted is not enough: the serializer writes the element only
            ' while CaseIsRestrictedSpecified is True. For example, CaseIsRestricted = True with
            ' the flag left False sends nothing.
            Me.caseIsRestrictedField = value
            Me.RaisePropertyChanged("CaseIsRestricted")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CaseIsRestrictedSpecified() As Boolean
        Get
            Return Me.caseIsRestrictedFieldSpecified
        End Get
        Set
            ' XmlIgnore keeps this flag out of the XML itself. On reading, the serializer sets it
            ' True when the CaseIsRestricted element is present and leaves it False when it is
            ' not.
            Me.caseIsRestrictedFieldSpecified = value
            Me.RaisePropertyChanged("CaseIsRestrictedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CaseStatus", Order:=12)>  _
    Public Property CaseStatus() As CaseHeaderTypeCaseStatus()
        Get
            Return Me.caseStatusField
        End Get
        Set
            ' Replacing the array raises the event, but changing an item inside the existing array
            ' does not, because the setter never runs.
            Me.caseStatusField = value
            Me.RaisePropertyChanged("CaseStatus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property AllCountsDisposed() As Boolean
        Get
            Return Me.allCountsDisposedField
        End Get
        Set
            ' Written only when AllCountsDisposedSpecified is True, in the same way as
            ' CaseIsRestricted. Leaving the flag False drops the element even when this value is
            ' True.
            Me.allCountsDisposedField = value
            Me.RaisePropertyChanged("AllCountsDisposed")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AllCountsDisposedSpecified() As Boolean
        Get
            Return Me.allCountsDisposedFieldSpecified
        End Get
        Set
            ' Set to True by the serializer when AllCountsDisposed was present in the incoming
            ' XML, so callers can tell a sent False from a missing element.
            Me.allCountsDisposedFieldSpecified = value
            Me.RaisePropertyChanged("AllCountsDisposedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' CourtCaseHeaderType and CourtCaseHeaderGroupType have no event of their own, so their
    ''' setters raise this same event through the inherited method.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that setters in the derived header classes can raise the shared event. Visual
    ''' Basic stores the event's delegate in the hidden PropertyChangedEvent field.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate first means a listener that unsubscribes on another thread between
        ' the check and the call cannot leave a null delegate to be invoked.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Listeners run synchronously in the setter's thread, so an exception thrown by a
            ' handler comes out of the property assignment.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseHeaderTypeCaseStatus
    Inherits CourtCaseStatusType
    
    ''' <summary>
    ''' Serialized as an attribute on the CaseStatus element rather than as a child element,
    ''' alongside whatever the base status type writes.
    ''' </summary>
    Private currentStatusIndicatorField As Boolean
    
    ''' <summary>
    ''' The attribute is written only while this is True. Reading a CaseStatus that carries the
    ''' attribute sets it True.
    ''' </summary>
    Private currentStatusIndicatorFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentStatusIndicator() As Boolean
        Get
            Return Me.currentStatusIndicatorField
        End Get
        Set
            ' RaisePropertyChanged is not declared in this class, so the event listeners reached
            ' here are those that the base status type exposes.
            Me.currentStatusIndicatorField = value
            Me.RaisePropertyChanged("currentStatusIndicator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property currentStatusIndicatorSpecified() As Boolean
        Get
            Return Me.currentStatusIndicatorFieldSpecified
        End Get
        Set
            Me.currentStatusIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("currentStatusIndicatorSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CourtCaseHeaderGroupType))>  _
Partial Public Class CourtCaseHeaderType
    Inherits CaseHeaderType
    
    ''' <summary>
    ''' These elements follow all fourteen CaseHeaderType elements in the XML, because the
    ''' serializer writes base-class members before derived ones; Order restarts at 0 within each
    ''' class.
    ''' </summary>
    Private caseAssignmentField() As CaseAssignmentType
    
    ''' <summary>
    ''' Each flag pairs a coded indicator with free text. A null array writes no CaseFlag elements.
    ''' </summary>
    Private caseFlagField() As CourtCaseHeaderTypeCaseFlag
    
    ''' <summary>
    ''' Each entry points to another case by its own court file number, using the same
    ''' CourtFileNumberType as the header.
    ''' </summary>
    Private relatedCaseField() As CourtCaseHeaderTypeRelatedCase
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CaseAssignment", Order:=0)>  _
    Public Property CaseAssignment() As CaseAssignmentType()
        Get
            Return Me.caseAssignmentField
        End Get
        Set
            ' Like the other array setters, this raises the event only when the whole array is
            ' swapped, not when its items change.
            Me.caseAssignmentField = value
            Me.RaisePropertyChanged("CaseAssignment")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CaseFlag", Order:=1)>  _
    Public Property CaseFlag() As CourtCaseHeaderTypeCaseFlag()
        Get
            Return Me.caseFlagField
        End Get
        Set
            Me.caseFlagField = value
            Me.RaisePropertyChanged("CaseFlag")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RelatedCase", Order:=2)>  _
    Public Property RelatedCase() As CourtCaseHeaderTypeRelatedCase()
        Get
            Return Me.relatedCaseField
        End Get
        Set
            Me.relatedCaseField = value
            Me.RaisePropertyChanged("RelatedCase")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CourtCaseHeaderTypeCaseFlag
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AnonymousType means the flag has no named schema type of its own; it appears only as a
    ''' nested CaseFlag element under CourtCaseHeaderType.
    ''' </summary>
    Private caseFlagTextField As CaseIndicatorTypeCodeTextType
    
    ''' <summary>
    ''' Free-text comment sent after the coded flag, in Order 1. A null value leaves the element
    ''' out.
    ''' </summary>
    Private caseFlagCommentField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CaseFlagText() As CaseIndicatorTypeCodeTextType
        Get
            Return Me.caseFlagTextField
        End Get
        Set
            Me.caseFlagTextField = value
            ' The flag class raises its own event, separate from the header's, so listeners must
            ' subscribe to each flag object to see changes to it.
            Me.RaisePropertyChanged("CaseFlagText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CaseFlagComment() As String
        Get
            Return Me.caseFlagCommentField
        End Get
        Set
            Me.caseFlagCommentField = value
            Me.RaisePropertyChanged("CaseFlagComment")
        End Set
    End Property
    
    ''' <summary>
    ''' Each nested class declares its own event, since it inherits from Object and not from the
    ''' header.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Same null-safe pattern as in CaseHeaderType: the delegate is read once, and the event is
        ' raised only when at least one listener is attached.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CourtCaseHeaderTypeRelatedCase
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This holds the related case's file number, not this case's own, which lives in
    ''' CaseHeaderType.CourtFileNumber.
    ''' </summary>
    Private courtFileNumberField As CourtFileNumberType
    
    Private relatedCaseReasonTextField As RelatedCaseReasonCodeTextType
    
    Private relatedCaseReasonCommentField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CourtFileNumber() As CourtFileNumberType
        Get
            Return Me.courtFileNumberField
        End Get
        Set
            Me.courtFileNumberField = value
            ' The property name here matches CaseHeaderType's, but the two events belong to
            ' different objects, so listeners on the header do not see it.
            Me.RaisePropertyChanged("CourtFileNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property RelatedCaseReasonText() As RelatedCaseReasonCodeTextType
        Get
            Return Me.relatedCaseReasonTextField
        End Get
        Set
            Me.relatedCaseReasonTextField = value
            ' Coded reason for the link; RelatedCaseReasonComment carries any free-text detail
            ' that follows it.
            Me.RaisePropertyChanged("RelatedCaseReasonText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property RelatedCaseReasonComment() As String
        Get
            Return Me.relatedCaseReasonCommentField
        End Get
        Set
            Me.relatedCaseReasonCommentField = value
            Me.RaisePropertyChanged("RelatedCaseReasonComment")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by all three setters of a related-case entry, with their own property names.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' A new PropertyChangedEventArgs is built for each raise, carrying only the property
            ' name and not the old or new value.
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
Partial Public Class CourtCaseHeaderGroupType
    Inherits CourtCaseHeaderType
    
    ''' <summary>
    ''' A group header writes its OtherAgencyNumber and Group elements after all the CaseHeaderType
    ''' and CourtCaseHeaderType elements, for a three-level sequence.
    ''' </summary>
    Private otherAgencyNumberField() As OtherAgencyNumberType
    
    ''' <summary>
    ''' A single object rather than an array, so there is at most one Group element.
    ''' </summary>
    Private groupField As GroupType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("OtherAgencyNumber", Order:=0)>  _
    Public Property OtherAgencyNumber() As OtherAgencyNumberType()
        Get
            Return Me.otherAgencyNumberField
        End Get
        Set
            Me.otherAgencyNumberField = value
            ' The event raised here is the one inherited from CaseHeaderType, so listeners on a
            ' group header receive changes from all three layers.
            Me.RaisePropertyChanged("OtherAgencyNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Group() As GroupType
        Get
            Return Me.groupField
        End Get
        Set
            Me.groupField = value
            ' Swapping the Group object raises the event; editing its members does not go through
            ' this setter.
            Me.RaisePropertyChanged("Group")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class OtherAgencyNumberType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A standalone type with its own event, used as repeated OtherAgencyNumber elements on the
    ''' group header.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' IDTypeText and IDTypeCodeText are both plain strings, so nothing here keeps them consistent
    ''' with each other or with a code list.
    ''' </summary>
    Private iDTypeTextField As String
    
    Private iDTypeCodeTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            ' The element name ID comes from the property name, because the attribute supplies no
            ' explicit name.
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property IDTypeText() As String
        Get
            Return Me.iDTypeTextField
        End Get
        Set
            Me.iDTypeTextField = value
            Me.RaisePropertyChanged("IDTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property IDTypeCodeText() As String
        Get
            Return Me.iDTypeCodeTextField
        End Get
        Set
            Me.iDTypeCodeTextField = value
            ' A null value leaves the IDTypeCodeText element out of the XML, and reading that XML
            ' leaves the property Nothing.
            Me.RaisePropertyChanged("IDTypeCodeText")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners on the group header are not told about edits inside these entries; they must
    ''' subscribe to each OtherAgencyNumberType object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same copy-then-check pattern as in the other classes, so the event is raised only while at
    ''' least one handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
