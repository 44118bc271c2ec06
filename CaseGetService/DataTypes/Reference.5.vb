' Maps court order, judge and juvenile placement records between XML in one fixed namespace and
' plain objects that the XML serializer reads and writes. Each class keeps private fields behind
' public properties. Every setter stores its value and then raises PropertyChanged with that
' property's name, so bound views see both user edits and values filled in during deserialization.
' Element attributes fix the order of child elements, date-typed members keep only the calendar
' day, and paired Specified flags decide whether optional dates are written. Objects nest: an
' order event refers to a judicial official, and the juvenile placement order adds a placement
' whose subject is one of several child records.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InterimConditionsOrderType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(JuvenileInterimPlacementOrderType)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class OrderEventType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized as an xs:date element, so the time of day is lost on a round trip. This element
    ''' has no Specified flag, so it is always written, even when it still holds the default Date
    ''' value.
    ''' </summary>
    Private orderDateField As Date
    
    ''' <summary>
    ''' Optional element. The serializer writes it only when the Specified flag below is True, and
    ''' it sets that flag when it reads the element from a document.
    ''' </summary>
    Private orderExpirationDateField As Date
    
    ''' <summary>
    ''' Setting OrderExpirationDate does not change this flag, so callers must set both. If the date
    ''' is set but the flag stays False, the expiration is left out of the XML without any error.
    ''' </summary>
    Private orderExpirationDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A null reference leaves the OrderedBy element out of the output.
    ''' </summary>
    Private orderedByField As JudicialOfficialType
    
    ''' <summary>
    ''' Kept as text rather than a number and written as an attribute of the order element, not as a
    ''' child. A null value omits the attribute.
    ''' </summary>
    Private orderEventKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property OrderDate() As Date
        Get
            Return Me.orderDateField
        End Get
        Set
            Me.orderDateField = value
            ' The event is raised on every assignment, even when the new value equals the old one,
            ' so handlers should not assume anything really changed.
            Me.RaisePropertyChanged("OrderDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property OrderExpirationDate() As Date
        Get
            Return Me.orderExpirationDateField
        End Get
        Set
            Me.orderExpirationDateField = value
            ' Leaves OrderExpirationDateSpecified untouched; see the flag field for why both must
            ' be set.
            Me.RaisePropertyChanged("OrderExpirationDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OrderExpirationDateSpecified() As Boolean
        Get
            Return Me.orderExpirationDateFieldSpecified
        End Get
        Set
            Me.orderExpirationDateFieldSpecified = value
            ' XmlIgnore keeps the flag itself out of the XML. The serializer only consults it to
            ' decide whether OrderExpirationDate is emitted.
            Me.RaisePropertyChanged("OrderExpirationDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property OrderedBy() As JudicialOfficialType
        Get
            Return Me.orderedByField
        End Get
        Set
            Me.orderedByField = value
            Me.RaisePropertyChanged("OrderedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property orderEventKey() As String
        Get
            Return Me.orderEventKeyField
        End Get
        Set
            Me.orderEventKeyField = value
            ' The notice uses the property's lower-case spelling, so handlers that compare names
            ' must match it exactly.
            Me.RaisePropertyChanged("orderEventKey")
        End Set
    End Property
    
    ''' <summary>
    ''' One event serves all properties; handlers tell them apart by PropertyName in the event
    ''' arguments.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that derived order types such as JuvenileInterimPlacementOrderType can announce
    ''' their own properties through this event, which they cannot raise directly.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' With no handler attached, RaiseEvent does nothing, so objects that nobody observes pay
        ' only for building the arguments.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JudicialOfficialType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The official is described by three separate child objects, written in Order 0 to 2. Each is
    ''' optional, and a null reference leaves its element out.
    ''' </summary>
    Private judgeIDField As JudgeIDType
    
    Private judgeNameField As PersonNameType
    
    Private judicialAgencyORIField As JudicialAgencyORIIDType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property JudgeID() As JudgeIDType
        Get
            Return Me.judgeIDField
        End Get
        Set
            Me.judgeIDField = value
            Me.RaisePropertyChanged("JudgeID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property JudgeName() As PersonNameType
        Get
            Return Me.judgeNameField
        End Get
        Set
            Me.judgeNameField = value
            Me.RaisePropertyChanged("JudgeName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property JudicialAgencyORI() As JudicialAgencyORIIDType
        Get
            Return Me.judicialAgencyORIField
        End Get
        Set
            Me.judicialAgencyORIField = value
            Me.RaisePropertyChanged("JudicialAgencyORI")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own event, so a change inside a nested object is not reported by its
    ''' parent. For example, setting JudgeID.ID raises nothing on the JudicialOfficialType or on the
    ''' order that holds it.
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
Public Class JudgeIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The identifier sits in its own wrapper type, so the XML carries an ID child inside JudgeID
    ''' rather than bare text.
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
            ' JudicialAgencyORIIDType raises the same "ID" name, so a handler watching both must
            ' check the sender to know which identifier changed.
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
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
Public Class JudicialAgencyORIIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same shape as JudgeIDType but a distinct type, so the two kinds of identifier cannot be
    ''' assigned in place of each other.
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
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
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
Public Class JuvenileInterimPlacementOrderType
    Inherits OrderEventType
    
    ''' <summary>
    ''' Order 0 counts only among this class's own elements. The serializer writes the inherited
    ''' OrderEventType elements first, so Placement follows OrderedBy. The XmlInclude on the base
    ''' class lets a member typed as OrderEventType carry this class; it is then marked with
    ''' xsi:type.
    ''' </summary>
    Private placementField As JuvenilePlacementType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Placement() As JuvenilePlacementType
        Get
            Return Me.placementField
        End Get
        Set
            Me.placementField = value
            ' Calls the inherited raiser, so listeners on the base PropertyChanged event also
            ' receive "Placement".
            Me.RaisePropertyChanged("Placement")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenilePlacementType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Eight child elements are written in Order 0 to 7, and the key goes in an attribute. The end
    ''' date is the only date paired with a Specified flag.
    ''' </summary>
    Private placementSubjectField As JuvenilePlacementTypePlacementSubject
    
    Private placementTypeTextField As PlacementTypeCodeTextType
    
    ''' <summary>
    ''' No Specified flag, so the start date is always written, including an unset default value.
    ''' </summary>
    Private placementStartDateField As Date
    
    Private placementEndDateField As Date
    
    ''' <summary>
    ''' Must be set True along with PlacementEndDate, or the end date is dropped from the XML.
    ''' Reading a document that contains the end date sets it True.
    ''' </summary>
    Private placementEndDateFieldSpecified As Boolean
    
    Private stayOfPlacementField As JuvenilePlacementTypeStayOfPlacement
    
    Private placementStatusField As StatusType
    
    Private placementLocationField As JuvenilePlacementTypePlacementLocation
    
    Private placementCommentField As String
    
    ''' <summary>
    ''' Written as an attribute of the placement element; null omits it.
    ''' </summary>
    Private placementKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property PlacementSubject() As JuvenilePlacementTypePlacementSubject
        Get
            Return Me.placementSubjectField
        End Get
        Set
            Me.placementSubjectField = value
            ' A null subject leaves the PlacementSubject element out entirely.
            Me.RaisePropertyChanged("PlacementSubject")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PlacementTypeText() As PlacementTypeCodeTextType
        Get
            Return Me.placementTypeTextField
        End Get
        Set
            Me.placementTypeTextField = value
            Me.RaisePropertyChanged("PlacementTypeText")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property PlacementStartDate() As Date
        Get
            Return Me.placementStartDateField
        End Get
        Set
            Me.placementStartDateField = value
            Me.RaisePropertyChanged("PlacementStartDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=3)>  _
    Public Property PlacementEndDate() As Date
        Get
            Return Me.placementEndDateField
        End Get
        Set
            Me.placementEndDateField = value
            ' Does not touch PlacementEndDateSpecified. A missing end date is expressed by that
            ' flag being False, not by a special Date value.
            Me.RaisePropertyChanged("PlacementEndDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PlacementEndDateSpecified() As Boolean
        Get
            Return Me.placementEndDateFieldSpecified
        End Get
        Set
            Me.placementEndDateFieldSpecified = value
            ' Raises its own notice, separate from PlacementEndDate, so a handler that watches
            ' whether the end date will appear must listen for both names.
            Me.RaisePropertyChanged("PlacementEndDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property StayOfPlacement() As JuvenilePlacementTypeStayOfPlacement
        Get
            Return Me.stayOfPlacementField
        End Get
        Set
            Me.stayOfPlacementField = value
            Me.RaisePropertyChanged("StayOfPlacement")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property PlacementStatus() As StatusType
        Get
            Return Me.placementStatusField
        End Get
        Set
            Me.placementStatusField = value
            Me.RaisePropertyChanged("PlacementStatus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property PlacementLocation() As JuvenilePlacementTypePlacementLocation
        Get
            Return Me.placementLocationField
        End Get
        Set
            Me.placementLocationField = value
            Me.RaisePropertyChanged("PlacementLocation")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property PlacementComment() As String
        Get
            ' A null string leaves the element out, while an empty string still writes an empty
            ' PlacementComment element.
            Return Me.placementCommentField
        End Get
        Set
            Me.placementCommentField = value
            Me.RaisePropertyChanged("PlacementComment")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property placementKey() As String
        Get
            Return Me.placementKeyField
        End Get
        Set
            Me.placementKeyField = value
            Me.RaisePropertyChanged("placementKey")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same pattern as the other classes; nothing is raised for changes made inside the nested
        ' placement objects.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class JuvenilePlacementTypePlacementSubject
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds exactly one subject, and the serializer picks the element name from its runtime type.
    ''' A ChildDelinquentType is written as ChildDelinquent, a ChildNonDelinquentType as
    ''' ChildNonDelinquent, and a JuvenilePlacementTypePlacementSubjectChildReference as
    ''' ChildReference. When reading, the element name chooses which type is created. The class is
    ''' anonymous in the schema and appears only as the content of PlacementSubject.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ChildDelinquent", GetType(ChildDelinquentType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ChildReference", GetType(JuvenilePlacementTypePlacementSubjectChildReference), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ChildNonDelinquent", GetType(ChildNonDelinquentType), Order:=0)>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            ' Any object is accepted here. A type not listed in the attributes makes serialization
            ' throw an InvalidOperationException, and null writes no choice element.
            Me.itemField = value
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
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
Public Class ChildDelinquentType
    Inherits PartyDetailType
    
    ''' <summary>
    ''' These four elements are written after the ones inherited from PartyDetailType, since the
    ''' serializer puts base-class members first.
    ''' </summary>
    Private personAssignedIDDetailsField As PersonAssignedIDDetailsType
    
    Private personPhysicalDetailsField As PersonPhysicalDetailsType
    
    ''' <summary>
    ''' Serialized as a DelinquencyAdditionalData wrapper holding one Cautions element per array
    ''' entry. A null array leaves out the wrapper, while an empty array writes an empty one.
    ''' </summary>
    Private delinquencyAdditionalDataField() As CautionFlagCodeTextType
    
    Private representedByField As RepresentedByType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property PersonAssignedIDDetails() As PersonAssignedIDDetailsType
        Get
            Return Me.personAssignedIDDetailsField
        End Get
        Set
            Me.personAssignedIDDetailsField = value
            Me.RaisePropertyChanged("PersonAssignedIDDetails")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PersonPhysicalDetails() As PersonPhysicalDetailsType
        Get
            Return Me.personPhysicalDetailsField
        End Get
        Set
            Me.personPhysicalDetailsField = value
            Me.RaisePropertyChanged("PersonPhysicalDetails")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Cautions", IsNullable:=false)>  _
    Public Property DelinquencyAdditionalData() As CautionFlagCodeTextType()
        Get
            Return Me.delinquencyAdditionalDataField
        End Get
        Set
            Me.delinquencyAdditionalDataField = value
            ' Only replacing the whole array raises the notice. Changing an entry inside the
            ' existing array does not.
            Me.RaisePropertyChanged("DelinquencyAdditionalData")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property RepresentedBy() As RepresentedByType
        Get
            Return Me.representedByField
        End Get
        Set
            Me.representedByField = value
            ' RepresentedBy is the last element this class writes; a null value omits it.
            Me.RaisePropertyChanged("RepresentedBy")
        End Set
    End Property
End Class
