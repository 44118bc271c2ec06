' Holds a case's warrant and bond records as plain objects that XmlSerializer maps to and from XML
' elements in one fixed namespace. CaseInformationWarrant sits on top, and WarrantNumberType,
' CaseInformationWarrantWarrantStatus and CaseInformationWarrantSplitBond are nested inside it,
' while CaseInformationBond is a separate record. Each property stores its value in a private
' field and then calls its class's RaisePropertyChanged. So every assignment, whether by code or
' by the serializer while reading, fires PropertyChanged with that property's name. Optional
' value-type elements are paired with a Boolean Specified flag, and the Order numbers fix the
' sequence in which child elements are written and expected.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseInformationWarrant
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields of one warrant. Reference-typed fields stay Nothing until set and are then
    ''' left out of the XML, because none of their elements is marked nullable.
    ''' </summary>
    Private warrantNumberField As WarrantNumberType
    
    Private courtNameField As CourtLocationCodeTextType
    
    ''' <summary>
    ''' Defaults to the zero Date value, which is midnight on the first day of year 1. The date
    ''' reaches the XML only when issueDateFieldSpecified is True.
    ''' </summary>
    Private issueDateField As Date
    
    ''' <summary>
    ''' XmlSerializer sets this to True when it reads an IssueDate element. When writing, False
    ''' suppresses the element whatever issueDateField holds.
    ''' </summary>
    Private issueDateFieldSpecified As Boolean
    
    Private issuingJudgeField As JudicialOfficialType
    
    Private servedDateField As Date
    
    Private servedDateFieldSpecified As Boolean
    
    Private expirationDateField As Date
    
    Private expirationDateFieldSpecified As Boolean
    
    Private warrantTypeTextField As WarrantTypeCodeTextType
    
    Private warrantSubjectField As WarrantSubjectType
    
    ''' <summary>
    ''' Each entry becomes one WarrantStatus element with no wrapper around the group. A Nothing
    ''' array writes none, and on read the repeated elements are gathered into a new array.
    ''' </summary>
    Private warrantStatusField() As CaseInformationWarrantWarrantStatus
    
    Private chargeField As CaseGetChargeType
    
    ''' <summary>
    ''' Holds either a Boolean or a WarrantBondType, and its runtime type decides which element is
    ''' written at position 10.
    ''' </summary>
    Private itemField As Object
    
    Private warrantConditionField() As WarrantConditionType
    
    ''' <summary>
    ''' Like the dates, it is written only when its Specified flag is True. A real amount of 0
    ''' therefore needs the flag set to appear.
    ''' </summary>
    Private warrantConditionTotalAmountField As Double
    
    Private warrantConditionTotalAmountFieldSpecified As Boolean
    
    Private warrantNarrativeTextField As String
    
    Private warrantNotesField() As WarrantNotesType
    
    Private splitBondField As CaseInformationWarrantSplitBond
    
    ''' <summary>
    ''' Kept as text even though the attribute is declared positiveInteger. It is written as an
    ''' attribute on the warrant element rather than as a child element.
    ''' </summary>
    Private warrantKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property WarrantNumber() As WarrantNumberType
        Get
            Return Me.warrantNumberField
        End Get
        Set
            Me.warrantNumberField = value
            ' Fires after the field is stored, so a handler that reads WarrantNumber already sees
            ' the new value. It also fires when the same value is assigned again.
            Me.RaisePropertyChanged("WarrantNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CourtName() As CourtLocationCodeTextType
        Get
            Return Me.courtNameField
        End Get
        Set
            Me.courtNameField = value
            Me.RaisePropertyChanged("CourtName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property IssueDate() As Date
        Get
            ' DataType date makes the serializer write only the calendar day, so any time of day
            ' held in the value is dropped from the XML.
            Return Me.issueDateField
        End Get
        Set
            Me.issueDateField = value
            ' Setting IssueDate leaves IssueDateSpecified untouched. A caller that wants the date
            ' sent must set both properties, in either order.
            Me.RaisePropertyChanged("IssueDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IssueDateSpecified() As Boolean
        Get
            Return Me.issueDateFieldSpecified
        End Get
        Set
            Me.issueDateFieldSpecified = value
            ' Raises its own notice under the name IssueDateSpecified, separate from the one for
            ' IssueDate, so a listener may see two events for one logical change.
            Me.RaisePropertyChanged("IssueDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property IssuingJudge() As JudicialOfficialType
        Get
            Return Me.issuingJudgeField
        End Get
        Set
            Me.issuingJudgeField = value
            Me.RaisePropertyChanged("IssuingJudge")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
    Public Property ServedDate() As Date
        Get
            Return Me.servedDateField
        End Get
        Set
            Me.servedDateField = value
            Me.RaisePropertyChanged("ServedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ServedDateSpecified() As Boolean
        Get
            Return Me.servedDateFieldSpecified
        End Get
        Set
            Me.servedDateFieldSpecified = value
            ' Follows the IssueDateSpecified pattern: ServedDate is left out of the XML unless
            ' this is True, even if a date was assigned.
            Me.RaisePropertyChanged("ServedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)>  _
    Public Property ExpirationDate() As Date
        Get
            Return Me.expirationDateField
        End Get
        Set
            Me.expirationDateField = value
            Me.RaisePropertyChanged("ExpirationDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpirationDateSpecified() As Boolean
        Get
            Return Me.expirationDateFieldSpecified
        End Get
        Set
            Me.expirationDateFieldSpecified = value
            ' ExpirationDate is written only while this is True. Clearing it hides the element
            ' without resetting the stored date.
            Me.RaisePropertyChanged("ExpirationDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property WarrantTypeText() As WarrantTypeCodeTextType
        Get
            Return Me.warrantTypeTextField
        End Get
        Set
            Me.warrantTypeTextField = value
            Me.RaisePropertyChanged("WarrantTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property WarrantSubject() As WarrantSubjectType
        Get
            Return Me.warrantSubjectField
        End Get
        Set
            Me.warrantSubjectField = value
            Me.RaisePropertyChanged("WarrantSubject")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("WarrantStatus", Order:=8)>  _
    Public Property WarrantStatus() As CaseInformationWarrantWarrantStatus()
        Get
            ' Returns the stored array itself. Changing an element in place alters this object but
            ' raises no PropertyChanged; only assigning a whole array does.
            Return Me.warrantStatusField
        End Get
        Set
            Me.warrantStatusField = value
            Me.RaisePropertyChanged("WarrantStatus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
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
    <System.Xml.Serialization.XmlElementAttribute("HoldIndicator", GetType(Boolean), Order:=10),  _
     System.Xml.Serialization.XmlElementAttribute("Bond", GetType(WarrantBondType), Order:=10)>  _
    Public Property Item() As Object
        Get
            ' The element name comes from the runtime type. True is written as a HoldIndicator
            ' element containing true, and a WarrantBondType as a Bond element. Reading sets this
            ' to whichever of the two was present, and a value of any other type cannot be
            ' serialized.
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("WarrantCondition", Order:=11)>  _
    Public Property WarrantCondition() As WarrantConditionType()
        Get
            Return Me.warrantConditionField
        End Get
        Set
            ' Each WarrantConditionType in the array is written as its own WarrantCondition
            ' element, at position 11 after Item.
            Me.warrantConditionField = value
            Me.RaisePropertyChanged("WarrantCondition")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property WarrantConditionTotalAmount() As Double
        Get
            Return Me.warrantConditionTotalAmountField
        End Get
        Set
            Me.warrantConditionTotalAmountField = value
            ' Stores the amount as given; nothing here totals the WarrantCondition entries.
            Me.RaisePropertyChanged("WarrantConditionTotalAmount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WarrantConditionTotalAmountSpecified() As Boolean
        Get
            Return Me.warrantConditionTotalAmountFieldSpecified
        End Get
        Set
            Me.warrantConditionTotalAmountFieldSpecified = value
            Me.RaisePropertyChanged("WarrantConditionTotalAmountSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property WarrantNarrativeText() As String
        Get
            ' A Nothing string omits the element, while an empty string writes an empty
            ' WarrantNarrativeText element.
            Return Me.warrantNarrativeTextField
        End Get
        Set
            Me.warrantNarrativeTextField = value
            Me.RaisePropertyChanged("WarrantNarrativeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("WarrantNotes", Order:=14)>  _
    Public Property WarrantNotes() As WarrantNotesType()
        Get
            Return Me.warrantNotesField
        End Get
        Set
            ' Replaces the whole notes array. Each entry becomes one WarrantNotes element, in
            ' array order.
            Me.warrantNotesField = value
            Me.RaisePropertyChanged("WarrantNotes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property SplitBond() As CaseInformationWarrantSplitBond
        Get
            Return Me.splitBondField
        End Get
        Set
            Me.splitBondField = value
            Me.RaisePropertyChanged("SplitBond")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property warrantKey() As String
        Get
            ' Bound to an attribute, so the value appears on the warrant element itself rather
            ' than as a child, and has no position in the Order sequence.
            Return Me.warrantKeyField
        End Get
        Set
            Me.warrantKeyField = value
            Me.RaisePropertyChanged("warrantKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Single notification point for every property of the warrant. The name carried by each event
    ''' is the literal string passed by the setter, so renaming a property needs that string changed
    ''' too.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so setters behave the same without
        ' listeners. Handlers run synchronously inside the setter that triggered them.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class WarrantNumberType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The only state of a warrant number: an ID string written as an ID child element. A Nothing
    ''' ID leaves the WarrantNumber element empty.
    ''' </summary>
    Private idField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            ' Raises PropertyChanged with the name ID after the field is stored, like the other
            ' setters.
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same helper as in the warrant class, but this event belongs to the number object alone.
        ' A listener on the warrant does not hear changes made to its ID.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseInformationWarrantWarrantStatus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One entry of a warrant's status list; a warrant can carry several entries, each serialized
    ''' in turn.
    ''' </summary>
    Private warrantStatusTypeTextField As WarrantStatusTypeCodeTextType
    
    ''' <summary>
    ''' Has no Specified flag, so WarrantStatusDate is always written, as the first day of year 1 if
    ''' it was never set.
    ''' </summary>
    Private warrantStatusDateField As Date
    
    ''' <summary>
    ''' Uses a Date to hold a time of day. With DataType time only the clock part is written, and
    ''' the date part of the value plays no role in the XML.
    ''' </summary>
    Private warrantStatusTimeField As Date
    
    Private warrantStatusTimeFieldSpecified As Boolean
    
    Private warrantLocationField As WarrantLocationTypeCodeTextType
    
    Private warrantStatusCommentField As String
    
    Private courtORIField As JudicialAgencyORIIDType
    
    ''' <summary>
    ''' Written as an attribute on every status entry, as false unless set, because this Boolean has
    ''' no absent state.
    ''' </summary>
    Private currentStatusIndicatorField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property WarrantStatusTypeText() As WarrantStatusTypeCodeTextType
        Get
            Return Me.warrantStatusTypeTextField
        End Get
        Set
            Me.warrantStatusTypeTextField = value
            Me.RaisePropertyChanged("WarrantStatusTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property WarrantStatusDate() As Date
        Get
            Return Me.warrantStatusDateField
        End Get
        Set
            Me.warrantStatusDateField = value
            Me.RaisePropertyChanged("WarrantStatusDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=2)>  _
    Public Property WarrantStatusTime() As Date
        Get
            Return Me.warrantStatusTimeField
        End Get
        Set
            Me.warrantStatusTimeField = value
            ' Setting the time does not set WarrantStatusTimeSpecified, so the time stays out of
            ' the XML until that flag is also True.
            Me.RaisePropertyChanged("WarrantStatusTime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WarrantStatusTimeSpecified() As Boolean
        Get
            Return Me.warrantStatusTimeFieldSpecified
        End Get
        Set
            Me.warrantStatusTimeFieldSpecified = value
            ' When this is False the time element is omitted while the status date is still
            ' written.
            Me.RaisePropertyChanged("WarrantStatusTimeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property WarrantLocation() As WarrantLocationTypeCodeTextType
        Get
            Return Me.warrantLocationField
        End Get
        Set
            Me.warrantLocationField = value
            Me.RaisePropertyChanged("WarrantLocation")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property WarrantStatusComment() As String
        Get
            Return Me.warrantStatusCommentField
        End Get
        Set
            Me.warrantStatusCommentField = value
            Me.RaisePropertyChanged("WarrantStatusComment")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property CourtORI() As JudicialAgencyORIIDType
        Get
            Return Me.courtORIField
        End Get
        Set
            Me.courtORIField = value
            ' Stored as given; the serializer writes it at position 5, after the comment.
            Me.RaisePropertyChanged("CourtORI")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentStatusIndicator() As Boolean
        Get
            Return Me.currentStatusIndicatorField
        End Get
        Set
            Me.currentStatusIndicatorField = value
            ' Raises PropertyChanged under the lower-case name, matching the property exactly as
            ' declared.
            Me.RaisePropertyChanged("currentStatusIndicator")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Notifies only about this status entry; replacing the array on the warrant is reported by
        ' the warrant's own event.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseInformationWarrantSplitBond
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Three parts of a split bond. The amount is a Double with no Specified flag, so
    ''' SplitBondAmount always appears in the XML, as 0 when unset.
    ''' </summary>
    Private splitBondAssociationField As CaseInformationWarrantSplitBondSplitBondAssociation
    
    Private splitBondAmountField As Double
    
    ''' <summary>
    ''' Marked nullable, so a Nothing value writes an empty SplitBondTypeText element with xsi:nil
    ''' set true instead of omitting it.
    ''' </summary>
    Private splitBondTypeTextField As BondTypeCodeTextType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property SplitBondAssociation() As CaseInformationWarrantSplitBondSplitBondAssociation
        Get
            Return Me.splitBondAssociationField
        End Get
        Set
            Me.splitBondAssociationField = value
            Me.RaisePropertyChanged("SplitBondAssociation")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property SplitBondAmount() As Double
        Get
            Return Me.splitBondAmountField
        End Get
        Set
            Me.splitBondAmountField = value
            ' Every assignment fires the event, including setting the amount to the 0 it already
            ' holds.
            Me.RaisePropertyChanged("SplitBondAmount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property SplitBondTypeText() As BondTypeCodeTextType
        Get
            Return Me.splitBondTypeTextField
        End Get
        Set
            Me.splitBondTypeTextField = value
            Me.RaisePropertyChanged("SplitBondTypeText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raises the change notice for the split bond object only; assigning a new SplitBond on
        ' the warrant raises the warrant's event instead.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseInformationBond
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields of one bond record. Unlike the warrant, its posted date has no Specified flag
    ''' and its charges form an array.
    ''' </summary>
    Private bondNumberField As BondNumberType
    
    ''' <summary>
    ''' Nullable like SplitBondTypeText, so a Nothing value is written as a nil element rather than
    ''' left out.
    ''' </summary>
    Private bondTypeTextField As BondTypeCodeTextType
    
    ''' <summary>
    ''' Also nullable, so an unset posted location is written as a nil element rather than omitted.
    ''' </summary>
    Private bondPostedLocationTextField As BondPostedLocationCodeTextType
    
    ''' <summary>
    ''' Always written, even when never assigned, because no Specified flag exists to suppress it.
    ''' </summary>
    Private bondPostedDateField As Date
    
    Private bondStatusField() As CaseInformationBondBondStatus
    
    Private bondSubjectField As BondSubjectType
    
    ''' <summary>
    ''' Mixed list of CashBondType and SuretyBondType objects. Each is written as a CashBond or
    ''' SuretyBond element according to its runtime type, in array order. For example, one cash
    ''' object followed by one surety object gives a CashBond element then a SuretyBond element.
    ''' </summary>
    Private itemsField() As Object
    
    Private bondLocationTextField As CourtLocationCodeTextType
    
    ''' <summary>
    ''' Each entry is written as a separate Charge element, unlike the single Charge held by a
    ''' warrant.
    ''' </summary>
    Private chargeField() As CaseGetChargeType
    
    Private bondCommentField As String
    
    Private bondKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property BondNumber() As BondNumberType
        Get
            Return Me.bondNumberField
        End Get
        Set
            Me.bondNumberField = value
            Me.RaisePropertyChanged("BondNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property BondTypeText() As BondTypeCodeTextType
        Get
            Return Me.bondTypeTextField
        End Get
        Set
            Me.bondTypeTextField = value
            Me.RaisePropertyChanged("BondTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property BondPostedLocationText() As BondPostedLocationCodeTextType
        Get
            Return Me.bondPostedLocationTextField
        End Get
        Set
            Me.bondPostedLocationTextField = value
            Me.RaisePropertyChanged("BondPostedLocationText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=3)>  _
    Public Property BondPostedDate() As Date
        Get
            ' Returns the zero Date until set, and that value is what gets serialized in that
            ' case.
            Return Me.bondPostedDateField
        End Get
        Set
            Me.bondPostedDateField = value
            Me.RaisePropertyChanged("BondPostedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BondStatus", Order:=4)>  _
    Public Property BondStatus() As CaseInformationBondBondStatus()
        Get
            Return Me.bondStatusField
        End Get
        Set
            Me.bondStatusField = value
            ' Each CaseInformationBondBondStatus in the new array becomes one BondStatus element
            ' at position 4.
            Me.RaisePropertyChanged("BondStatus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property BondSubject() As BondSubjectType
        Get
            Return Me.bondSubjectField
        End Get
        Set
            Me.bondSubjectField = value
            Me.RaisePropertyChanged("BondSubject")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CashBond", GetType(CashBondType), Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute("SuretyBond", GetType(SuretyBondType), Order:=6)>  _
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
            ' Replacing the array raises one event for Items, whatever mix of bond kinds it holds.
            Me.RaisePropertyChanged("Items")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property BondLocationText() As CourtLocationCodeTextType
        Get
            Return Me.bondLocationTextField
        End Get
        Set
            Me.bondLocationTextField = value
            Me.RaisePropertyChanged("BondLocationText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Charge", Order:=8)>  _
    Public Property Charge() As CaseGetChargeType()
        Get
            Return Me.chargeField
        End Get
        Set
            Me.chargeField = value
            ' Replaces the whole charge array. Editing an entry in place raises no notice here.
            Me.RaisePropertyChanged("Charge")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property BondComment() As String
        Get
            Return Me.bondCommentField
        End Get
        Set
            Me.bondCommentField = value
            Me.RaisePropertyChanged("BondComment")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property bondKey() As String
        Get
            Return Me.bondKeyField
        End Get
        Set
            Me.bondKeyField = value
            ' Written as an attribute of the bond element, like warrantKey on a warrant.
            Me.RaisePropertyChanged("bondKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Covers every property of the bond. Handlers receive the bond as sender and the property name
    ''' as text.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Creates a new PropertyChangedEventArgs for each call, even when no handler is attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
