' Client-side SOAP layer for a case lookup call. Serializable classes and enums give names and
' types to parts of the request and reply XML, and two message-contract classes wrap one request
' and one reply as unwrapped SOAP bodies. The client class carries them over a WCF channel. A
' caller passes a CaseGetRequest to the client's CaseGet, which wraps it, sends it through the
' interface method to the channel, and returns the CaseGetReply taken out of the reply message.
' Each data-class setter raises PropertyChanged, so objects bound to a UI refresh as their fields
' are assigned.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' An anonymous schema type, so its XML element name comes from whatever property holds it, not
''' from this class name. The Order values fix CitationNumber before IssuingAgencyORI in the element
''' sequence; a new element property here needs its own Order value to keep that sequence explicit.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetReplyCaseRequestCitation
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until assigned; a Nothing reference is left out of the written XML rather than
    ''' written as an empty element.
    ''' </summary>
    Private citationNumberField As CitationNumberType
    
    Private issuingAgencyORIField As IssuingAgencyORIType
    
    ''' <summary>
    ''' Order 0 makes this the first child element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CitationNumber() As CitationNumberType
        Get
            Return Me.citationNumberField
        End Get
        Set
            Me.citationNumberField = value
            ' Notification follows the assignment so handlers read the new value; there is no
            ' equality check, so assigning the same value still notifies.
            Me.RaisePropertyChanged("CitationNumber")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property IssuingAgencyORI() As IssuingAgencyORIType
        Get
            Return Me.issuingAgencyORIField
        End Get
        Set
            Me.issuingAgencyORIField = value
            Me.RaisePropertyChanged("IssuingAgencyORI")
        End Set
    End Property
    
    ''' <summary>
    ''' With no subscribers attached, RaiseEvent does nothing, so setters need no null check.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The name passed in must match the property name exactly, because bindings use that string to
    ''' decide which property to re-read.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds a schema choice among four elements as two parallel arrays: ItemsElementName(i) says which
''' element name Items(i) is written under. Both arrays must have the same length and order. For
''' example, Items = {someControlNumber} with ItemsElementName = {ReportingAgencyControlNumber}
''' writes a ReportingAgencyControlNumber element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetReplyCaseRequestControlNumber
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each entry is the value of one choice element, typed as Object because the choices use three
    ''' different classes.
    ''' </summary>
    Private itemsField() As Object
    
    ''' <summary>
    ''' Uses ItemsChoiceType1, not ItemsChoiceType, even though both enums have the same members.
    ''' </summary>
    Private itemsElementNameField() As ItemsChoiceType1
    
    ''' <summary>
    ''' Two choices share ControlNumberType, so the value's type alone cannot pick the element name;
    ''' XmlChoiceIdentifier sends the serializer to ItemsElementName for that. All four share Order
    ''' 0 because together they fill one choice position.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ArrestingAgencyORI", GetType(ArrestingAgencyCodeType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ArrestingAgencyControlNumber", GetType(ControlNumberType), Order:=0),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemsElementName"),  _
     System.Xml.Serialization.XmlElementAttribute("ReportingAgencyORI", GetType(ReportingAgencyCodeType), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReportingAgencyControlNumber", GetType(ControlNumberType), Order:=0)>  _
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
            Me.RaisePropertyChanged("Items")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore means this array never appears in the XML itself; the serializer uses it only to
    ''' name the Items entries when writing, and fills it when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ItemsElementName", Order:=1),  _
     System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemsElementName() As ItemsChoiceType1()
        Get
            Return Me.itemsElementNameField
        End Get
        Set
            Me.itemsElementNameField = value
            Me.RaisePropertyChanged("ItemsElementName")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Maps an element whose text is the message and whose optional code attribute is numeric. The
''' codeSpecified flag separates a missing attribute from a code of 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetReplyCaseRequestCaseRequestError
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As Integer
    
    ''' <summary>
    ''' Read by the serializer through codeSpecified: when False, the code attribute is not written
    ''' at all.
    ''' </summary>
    Private codeFieldSpecified As Boolean
    
    Private valueField As String
    
    ''' <summary>
    ''' Written as an attribute named code, and only when codeSpecified is True; setting code alone,
    ''' e.g. code = 42 with codeSpecified still False, leaves the attribute out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As Integer
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    ''' <summary>
    ''' On read, the serializer sets this True when the code attribute is present, so check it
    ''' before trusting code, whose default is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codeSpecified() As Boolean
        Get
            Return Me.codeFieldSpecified
        End Get
        Set
            Me.codeFieldSpecified = value
            Me.RaisePropertyChanged("codeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText maps this to the element's text content, not to a child element.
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped:=False places the CaseGetRequest element straight into the SOAP body with no operation
''' wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CaseGetRequestMessage_3_6
    
    ''' <summary>
    ''' A public field rather than a property; the message-contract serializer reads and writes it
    ''' directly under the given schema namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", Order:=0)>  _
    Public CaseGetRequest As CaseGetRequest
    
    ''' <summary>
    ''' WCF needs this parameterless constructor to build the message before setting the field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the request as given; the message only holds that reference.
    ''' </summary>
    Public Sub New(ByVal CaseGetRequest As CaseGetRequest)
        MyBase.New
        Me.CaseGetRequest = CaseGetRequest
    End Sub
End Class

''' <summary>
''' Reply-side message contract, also unwrapped, so the reply body is the CaseGetReply element
''' itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CaseGetReplyMessage_3_6
    
    ''' <summary>
    ''' Filled from the reply body when WCF reads the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", Order:=0)>  _
    Public CaseGetReply As CaseGetReply
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CaseGetReply As CaseGetReply)
        MyBase.New
        Me.CaseGetReply = CaseGetReply
    End Sub
End Class

''' <summary>
''' Client proxy; ClientBase creates and owns the channel, so callers must Close it, or Abort it
''' after a fault, to release the connection. The overloads pass their arguments to the matching
''' ClientBase constructors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CaseGetService_3_6Client
    Inherits System.ServiceModel.ClientBase(Of ICaseGetService_3_6)
    Implements ICaseGetService_3_6
    
    ''' <summary>
    ''' Uses the single client endpoint configured for this contract; ClientBase throws if
    ''' configuration has none or more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint element from configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the named endpoint's binding but sends to the given address instead of the configured
    ''' one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the endpoint wholly in code, with no configuration file lookup.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation under a different name, so the public CaseGet overload
    ''' below can take the plain request type. EditorBrowsable Advanced hides it from IntelliSense.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CaseGetService_ICaseGetService_3_6_CaseGet(ByVal request As CaseGetRequestMessage_3_6) As CaseGetReplyMessage_3_6 Implements ICaseGetService_3_6.CaseGet
        ' Channel is created on first use; communication errors and SOAP faults from the call pass
        ' straight to the caller.
        Return MyBase.Channel.CaseGet(request)
    End Function
    
    ''' <summary>
    ''' Convenience entry point: wraps the request, calls the service, and unwraps the reply, so
    ''' callers never handle message contracts.
    ''' </summary>
    Public Function CaseGet(ByVal CaseGetRequest As CaseGetRequest) As CaseGetReply
        ' A new message object on each call, so calls share no message state.
        Dim inValue As CaseGetRequestMessage_3_6 = New CaseGetRequestMessage_3_6()
        inValue.CaseGetRequest = CaseGetRequest
        ' The cast sends the call through the interface to the explicit implementation above; the
        ' public CaseGet here takes a CaseGetRequest, not a message, so a direct
        ' Me.CaseGet(inValue) would not match it under Option Strict.
        Dim retVal As CaseGetReplyMessage_3_6 = CType(Me,ICaseGetService_3_6).CaseGet(inValue)
        ' Returns whatever the reply message's body field holds; if the reply had no such element,
        ' the field keeps its default of Nothing.
        Return retVal.CaseGetReply
    End Function
End Class

''' <summary>
''' Members with no XmlEnum attribute are written and read by their exact names, here M, P and PM.
''' The integer values follow declaration order, so reordering members leaves the XML the same but
''' changes any stored numbers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum AwardTypeCodeType
    
    M
    
    P
    
    PM
End Enum

''' <summary>
''' XmlEnum supplies text with spaces and a slash that an identifier cannot hold; for example,
''' MonetaryAwardandorPropertyAward reads and writes "Monetary Award and/or Property Award". Text
''' matching none of these fails deserialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum AwardTypeTextType
    
    <System.Xml.Serialization.XmlEnumAttribute("Monetary Award")>  _
    MonetaryAward
    
    <System.Xml.Serialization.XmlEnumAttribute("Property Award")>  _
    PropertyAward
    
    <System.Xml.Serialization.XmlEnumAttribute("Monetary Award and/or Property Award")>  _
    MonetaryAwardandorPropertyAward
End Enum

''' <summary>
''' Brackets escape the keyword In, and the XML text is still IN. Its seven members are in the same
''' order as BalanceDueTextType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum BalanceDueCodeType
    
    [IN]
    
    SA
    
    EX
    
    BA
    
    DI
    
    VA
    
    RE
End Enum

''' <summary>
''' Plain names, so the XML text is each member name as declared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum BalanceDueTextType
    
    Inactive
    
    Satisfied
    
    Expired
    
    Bankruptcy
    
    Dismissed
    
    Vacated
    
    Renewed
End Enum

''' <summary>
''' A separate anonymous type with the same members as CaseGetCitationChargeTypeOffenseTypeText; the
''' two are distinct types, so moving a value between them needs an explicit conversion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum CaseGetChargeTypeOffenseTypeText
    
    Statute
    
    <System.Xml.Serialization.XmlEnumAttribute("Local Ordinance")>  _
    LocalOrdinance
    
    <System.Xml.Serialization.XmlEnumAttribute("Administrative Rule")>  _
    AdministrativeRule
    
    <System.Xml.Serialization.XmlEnumAttribute("Pending Offense")>  _
    PendingOffense
    
    <System.Xml.Serialization.XmlEnumAttribute("Converted Offense")>  _
    ConvertedOffense
End Enum

''' <summary>
''' Same members and order as CaseGetChargeTypeOffenseTypeText.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum CaseGetCitationChargeTypeOffenseTypeText
    
    Statute
    
    <System.Xml.Serialization.XmlEnumAttribute("Local Ordinance")>  _
    LocalOrdinance
    
    <System.Xml.Serialization.XmlEnumAttribute("Administrative Rule")>  _
    AdministrativeRule
    
    <System.Xml.Serialization.XmlEnumAttribute("Pending Offense")>  _
    PendingOffense
    
    <System.Xml.Serialization.XmlEnumAttribute("Converted Offense")>  _
    ConvertedOffense
End Enum

''' <summary>
''' DVSWeb and PhotoID need XmlEnum for their spaced text; DL, FP and Other are written by name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum CaseGetCitationDocumentTypeCitationCiteeIdentificationMethodText
    
    DL
    
    <System.Xml.Serialization.XmlEnumAttribute("DVS Web")>  _
    DVSWeb
    
    <System.Xml.Serialization.XmlEnumAttribute("Photo ID")>  _
    PhotoID
    
    FP
    
    Other
End Enum

''' <summary>
''' Each member maps to two-word text, such as "Parking Meter".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum CaseGetCitationDocumentTypeCitationIncidentParkingSpaceParkingSpaceType
    
    <System.Xml.Serialization.XmlEnumAttribute("Parking Meter")>  _
    ParkingMeter
    
    <System.Xml.Serialization.XmlEnumAttribute("Parking Space")>  _
    ParkingSpace
End Enum

''' <summary>
''' Mailed is written by name; the other two carry spaced text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum CaseGetCitationDocumentTypeCitationIssuingMethodText
    
    <System.Xml.Serialization.XmlEnumAttribute("In Person")>  _
    InPerson
    
    Mailed
    
    <System.Xml.Serialization.XmlEnumAttribute("Left at Scene")>  _
    LeftatScene
End Enum

''' <summary>
''' Brackets escape the keywords And and Or; the XML text is And or Or.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum CaseInformationWarrantSplitBondSplitBondAssociation
    
    [And]
    
    [Or]
End Enum

''' <summary>
''' Same members and texts as JuvenileJudgmentTypeReimbursementReimbursementType, but a distinct
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum FamilyJudgmentTypeReimbursementReimbursementType
    
    <System.Xml.Serialization.XmlEnumAttribute("Costs to county")>  _
    Coststocounty
    
    <System.Xml.Serialization.XmlEnumAttribute("Court-appointed attorney fees")>  _
    Courtappointedattorneyfees
    
    <System.Xml.Serialization.XmlEnumAttribute("Guardian Ad Litem costs")>  _
    GuardianAdLitemcosts
    
    Other
End Enum

''' <summary>
''' Upper-case names are the XML text as declared. Its eleven members line up one-to-one by position
''' with the eleven in FrequencyTypeTextType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum FrequencyTypeCodeType
    
    BIMONTH
    
    BIWEEK
    
    DAY
    
    MONTH
    
    ONETIME
    
    QUARTER
    
    SEMIYEAR
    
    SEMIMONTH
    
    SEMIWEEK
    
    WEEK
    
    YEAR
End Enum

''' <summary>
''' Texts with parentheses or spaces, such as "Day(s)" and "One Time", need XmlEnum because
''' identifiers cannot hold those characters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum FrequencyTypeTextType
    
    Bimonthly
    
    Biweekly
    
    <System.Xml.Serialization.XmlEnumAttribute("Day(s)")>  _
    Days
    
    <System.Xml.Serialization.XmlEnumAttribute("Month(s)")>  _
    Months
    
    <System.Xml.Serialization.XmlEnumAttribute("One Time")>  _
    OneTime
    
    <System.Xml.Serialization.XmlEnumAttribute("Quarter(s)")>  _
    Quarters
    
    Semiannually
    
    Semimonthly
    
    Semiweekly
    
    <System.Xml.Serialization.XmlEnumAttribute("Week(s)")>  _
    Weeks
    
    <System.Xml.Serialization.XmlEnumAttribute("Year(s)")>  _
    Years
End Enum

''' <summary>
''' Written by member name; any other status text fails deserialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum HearingStatusType
    
    Scheduled
    
    Cancelled
    
    Deleted
    
    Reset
    
    Continued
    
    Held
End Enum

''' <summary>
''' ConfigurationName must match the contract named on the client endpoint in configuration, or the
''' configuration-based constructors find no endpoint.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02", ConfigurationName:="CaseGetService.ICaseGetService_3_6")>  _
Public Interface ICaseGetService_3_6
    
    ''' <summary>
    ''' The Action must match what the service dispatches on. XmlSerializerFormat makes WCF use
    ''' XmlSerializer, which is why the data types carry Xml attributes, and SupportFaults lets
    ''' faults be read with it too. The known types let the serializer recognize these classes
    ''' wherever they appear in the message.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/CaseGetRequest", ReplyAction:="http://www.courts.state.mn.us/IS/02/CaseGetRequestResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RescheduledType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(HearingTrialType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(CaseHeaderType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(CourtCaseStatusType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(CourtCaseEventBaseType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(CaseGetSentenceDelinquencyDispositionEventType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PartyBaseType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonSSNIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(SettingType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DispositionComponentType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(JudgmentEventType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(OrderEventType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(TelephoneNumberBaseType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ConditionMoneyType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonFBIIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType))>  _
    Function CaseGet(ByVal request As CaseGetRequestMessage_3_6) As CaseGetReplyMessage_3_6
End Interface

''' <summary>
''' IncludeInSchema:=False keeps this enum out of the schema; it only names which of Amount or
''' Percent a choice value is written as, so member names must match those element names exactly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", IncludeInSchema:=false)>  _
Public Enum ItemChoiceType
    
    Amount
    
    Percent
End Enum

''' <summary>
''' Same members as ItemsChoiceType1; CaseGetReplyCaseRequestControlNumber uses ItemsChoiceType1,
''' not this one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", IncludeInSchema:=false)>  _
Public Enum ItemsChoiceType
    
    ArrestingAgencyControlNumber
    
    ArrestingAgencyORI
    
    ReportingAgencyControlNumber
    
    ReportingAgencyORI
End Enum

''' <summary>
''' Member names must match the element names in the XmlElement attributes on
''' CaseGetReplyCaseRequestControlNumber.Items exactly, or serialization cannot pair them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", IncludeInSchema:=false)>  _
Public Enum ItemsChoiceType1
    
    ArrestingAgencyControlNumber
    
    ArrestingAgencyORI
    
    ReportingAgencyControlNumber
    
    ReportingAgencyORI
End Enum

''' <summary>
''' Same members and texts as FamilyJudgmentTypeReimbursementReimbursementType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum JuvenileJudgmentTypeReimbursementReimbursementType
    
    <System.Xml.Serialization.XmlEnumAttribute("Costs to county")>  _
    Coststocounty
    
    <System.Xml.Serialization.XmlEnumAttribute("Court-appointed attorney fees")>  _
    Courtappointedattorneyfees
    
    <System.Xml.Serialization.XmlEnumAttribute("Guardian Ad Litem costs")>  _
    GuardianAdLitemcosts
    
    Other
End Enum

''' <summary>
''' A single allowed unit, so any text other than Inches fails deserialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum PersonHeightMeasureTypeMeasureUnitText
    
    Inches
End Enum

''' <summary>
''' A single allowed unit, Pounds.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum PersonWeightMeasureTypeMeasureUnitText
    
    Pounds
End Enum

''' <summary>
''' Written by member name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum StatusTextType
    
    Active
    
    Satisfied
    
    Closed
End Enum

''' <summary>
''' Written by member name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum TrialDemandActionType
    
    Demanded
    
    Waived
End Enum

''' <summary>
''' Both members need XmlEnum for their spaced text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum TrialDemandTypeType
    
    <System.Xml.Serialization.XmlEnumAttribute("Jury Trial")>  _
    JuryTrial
    
    <System.Xml.Serialization.XmlEnumAttribute("Speedy Trial")>  _
    SpeedyTrial
End Enum

''' <summary>
''' A single allowed value, Pounds, as a named schema type rather than an anonymous one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum WeightMeasurementUnitTextType
    
    Pounds
End Enum

''' <summary>
''' Single-letter names written as declared, in the same order as the three members of
''' WritReturnedByTextType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum WritReturnedByCodeType
    
    S
    
    A
    
    O
End Enum

''' <summary>
''' Written by member name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum WritReturnedByTextType
    
    Sheriff
    
    Attorney
    
    Other
End Enum

''' <summary>
''' Two single-letter members, written as declared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum WritTypeCodeType
    
    P
    
    M
End Enum

''' <summary>
''' Both members carry spaced text through XmlEnum, such as "Money or Personal Property".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum WritTypeTextType
    
    <System.Xml.Serialization.XmlEnumAttribute("Personal or Real Property")>  _
    PersonalorRealProperty
    
    <System.Xml.Serialization.XmlEnumAttribute("Money or Personal Property")>  _
    MoneyorPersonalProperty
End Enum
