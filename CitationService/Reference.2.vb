' Declares the SOAP service contract used to submit citation documents, singly or as a batch, and
' to pull and release held citation document responses, together with enumerations that appear in
' those message payloads. Every operation is marked to use XmlSerializer, so the request and reply
' message classes, and these enums, are written and read by System.Xml.Serialization. Enum members
' carrying XmlEnumAttribute map to text containing spaces: PhotoID is written as "Photo ID", and
' LeftatScene as "Left at Scene". Members without the attribute, such as DL or Mailed, use their
' own names. XmlSerializer rejects enum text outside the listed values, so the height and weight
' unit enums accept only "Inches" or "Pounds".
Option Strict On
Option Explicit On



''' <summary>
''' ConfigurationName is the key WCF uses to match this contract to an endpoint in the application
''' configuration, so renaming it breaks that lookup. Namespace sets the XML namespace of the
''' contract and its default actions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02", ConfigurationName:="CitationService.ICitationService_3_5")>  _
Public Interface ICitationService_3_5
    
    ''' <summary>
    ''' SupportFaults lets SOAP faults be handled under XmlSerializer formatting. The
    ''' ServiceKnownType entries register identifier, message and plate types so the serializer can
    ''' recognize them when they appear in place of a declared base type. A type missing from this
    ''' list fails at serialization time. The other three operations repeat this same list.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/SubmitCitationDocument", ReplyAction:="http://www.courts.state.mn.us/IS/02/SubmitCitationDocumentResponse"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType))>  _
    Function SubmitCitationDocument(ByVal request As CitationDocumentMessage_3_5) As CitationDocumentMessageReceivedMessage_3_5
    
    ''' <summary>
    ''' This is the batch form of the single submit. It uses its own request and acknowledgement
    ''' message types, and distinct Action and ReplyAction URIs, so the two operations are
    ''' dispatched separately.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/SubmitCitationDocumentBatch", ReplyAction:="http://www.courts.state.mn.us/IS/02/SubmitCitationDocumentBatchResponse"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType))>  _
    Function SubmitCitationDocumentBatch(ByVal request As CitationDocumentBatchMessage_3_5) As CitationDocumentBatchMessageReceivedMessage_3_5
    
    ''' <summary>
    ''' The reply action is formed by appending "Response" to the request action. Because the
    ''' operation name already ends in "Response", the reply URI ends in "ResponseResponse". The
    ''' service must send exactly this reply action for the reply to be accepted.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/PullHeldCitationDocumentResponse", ReplyAction:="http://www.courts.state.mn.us/IS/02/PullHeldCitationDocumentResponseResponse"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType))>  _
    Function PullHeldCitationDocumentResponse(ByVal request As CitationDocumentResponsePullRequestMessage_3_5) As CitationDocumentResponsePullReplyMessage_3_5
    
    ''' <summary>
    ''' This operation follows the same action naming as the pull operation. Its request and reply
    ''' use their own release message types rather than the pull types.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/ReleaseHeldCitationDocumentResponse", ReplyAction:="http://www.courts.state.mn.us/IS/02/ReleaseHeldCitationDocumentResponseResponse"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType))>  _
    Function ReleaseHeldCitationDocumentResponse(ByVal request As CitationDocumentResponseReleaseRequestMessage_3_5) As CitationDocumentResponseReleaseReplyMessage_3_5
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum CitationTypeCiteeIdentificationMethodText
    
    '''<remarks/>
    DL
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DVS Web")>  _
    DVSWeb
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("Photo ID")>  _
    PhotoID
    
    '''<remarks/>
    FP
    
    '''<remarks/>
    Other
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum CitationTypeIncidentParkingSpaceParkingSpaceType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("Parking Meter")>  _
    ParkingMeter
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("Parking Space")>  _
    ParkingSpace
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum CitationTypeIssuingMethodText
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("In Person")>  _
    InPerson
    
    '''<remarks/>
    Mailed
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("Left at Scene")>  _
    LeftatScene
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum PersonHeightMeasureTypeMeasureUnitText
    
    '''<remarks/>
    Inches
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum PersonWeightMeasureTypeMeasureUnitText
    
    '''<remarks/>
    Pounds
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum WeightMeasurementUnitTextType
    
    '''<remarks/>
    Pounds
End Enum
