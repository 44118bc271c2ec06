' Declares the service contract for three request-reply operations: submitting a criminal
' complaint document, pulling a held response to one, and releasing a held response. Each
' operation takes and returns a message-contract class, so those classes lay out the headers and
' body parts rather than plain parameters do. All three operations serialize with XmlSerializer.
' ConfigurationName is the contract name that an endpoint entry in the application configuration
' must use for a client to find it.
Option Strict Off
Option Explicit On

Imports System.ServiceModel


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02", ConfigurationName:="CriminalComplaintService.ICriminalComplaintService_3_3")>  _
Public Interface ICriminalComplaintService_3_3
    
    ''' <summary>
    ''' The Action and ReplyAction strings must match the service's SOAP actions exactly, and each
    ''' reply action is the request action with Response appended. ServiceKnownType registers these
    ''' types with the serializer, so instances of them can appear where the contract declares a
    ''' more general type. SupportFaults lets SOAP faults be read with the same serializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/SubmitCriminalComplaintDocument", ReplyAction:="http://www.courts.state.mn.us/IS/02/SubmitCriminalComplaintDocumentResponse"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonSSNIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonFBIIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(LanguageTypeCodeTextType)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SubmitCriminalComplaintDocument(ByVal request As CriminalComplaintService.CriminalComplaintDocumentMessage_3_3) As CriminalComplaintService.CriminalComplaintDocumentMessageReceivedMessage_3_3
    
    ''' <summary>
    ''' This operation uses the same known types and serializer settings as submit. Its name already
    ''' ends in Response, so its ReplyAction ends in ResponseResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/PullHeldCriminalComplaintDocumentResponse", ReplyAction:="http://www.courts.state.mn.us/IS/02/PullHeldCriminalComplaintDocumentResponseResponse"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonSSNIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonFBIIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(LanguageTypeCodeTextType)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function PullHeldCriminalComplaintDocumentResponse(ByVal request As CriminalComplaintService.CriminalComplaintDocumentResponsePullRequestMessage_3_3) As CriminalComplaintService.CriminalComplaintDocumentResponsePullReplyMessage_3_3
    
    ''' <summary>
    ''' Release follows the same pattern: a release request goes in and a release reply comes back,
    ''' each as the single body member of its message class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/ReleaseHeldCriminalComplaintDocumentResponse", ReplyAction:="http://www.courts.state.mn.us/IS/02/ReleaseHeldCriminalComplaintDocumentResponseResponse"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonSSNIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonFBIIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(LanguageTypeCodeTextType)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReleaseHeldCriminalComplaintDocumentResponse(ByVal request As CriminalComplaintService.CriminalComplaintDocumentResponseReleaseRequestMessage_3_3) As CriminalComplaintService.CriminalComplaintDocumentResponseReleaseReplyMessage_3_3
End Interface
