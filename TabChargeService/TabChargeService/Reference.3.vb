' Declares the WCF contract for a tab charge service with three operations (submitting a tab
' charge document, pulling a held response, and releasing a held response), plus single-value unit
' enums that the XmlSerializer writes as text in the CourtXML/3 namespace. Each operation takes
' one request message object and returns one reply message object, uses XmlSerializer formatting
' with SOAP faults enabled, and declares the same seven known types. In the submitting code, held
' responses are pulled and then released by their MessageID, so a pull is followed by a release.
Option Strict On
Option Explicit On


    
    ''' <summary>
    ''' The contract's namespace forms the prefix of every Action and ReplyAction below.
    ''' ConfigurationName is the contract name that endpoint entries in the application
    ''' configuration must reference, so renaming it breaks the lookup by endpoint name that the
    ''' client constructors use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.courts.state.mn.us/IS/02", ConfigurationName:="TabChargeService.ITabChargeService_3_3")>  _
    Public Interface ITabChargeService_3_3
        
        ''' <summary>
        ''' ReplyAction is the Action with "Response" appended. The known types let the serializer
        ''' accept these derived types wherever a base type is declared; without them, a payload
        ''' holding one of these types would fail to serialize or deserialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/SubmitTabChargeDocument", ReplyAction:="http://www.courts.state.mn.us/IS/02/SubmitTabChargeDocumentResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LanguageTypeCodeTextType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonSSNIDType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonFBIIDType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType))>  _
        Function SubmitTabChargeDocument(ByVal request As TabChargeDocumentMessage_3_3) As TabChargeDocumentMessageReceivedMessage_3_3
        
        ''' <summary>
        ''' The same naming rule for the reply action gives a doubled suffix here, ending in
        ''' "ResponseResponse". This name must match the service exactly. The known types are the
        ''' same set as for the submit operation, listed in a different order, and attribute order
        ''' has no effect.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/PullHeldTabChargeDocumentResponse", ReplyAction:="http://www.courts.state.mn.us/IS/02/PullHeldTabChargeDocumentResponseResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonSSNIDType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LanguageTypeCodeTextType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonFBIIDType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType))>  _
        Function PullHeldTabChargeDocumentResponse(ByVal request As TabChargeDocumentResponsePullRequestMessage_3_3) As TabChargeDocumentResponsePullReplyMessage_3_3
        
        ''' <summary>
        ''' This operation releases a held response once the caller has processed it. The submitting
        ''' code builds the request from the pulled reply's MessageID; a response that is never
        ''' released stays held for later pulls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.courts.state.mn.us/IS/02/ReleaseHeldTabChargeDocumentResponse", ReplyAction:="http://www.courts.state.mn.us/IS/02/ReleaseHeldTabChargeDocumentResponseResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonSSNIDType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonDriverLicenseIDType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonStateIDType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PersonFBIIDType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MessageDocumentType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(VehicleLicensePlateType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LanguageTypeCodeTextType))>  _
        Function ReleaseHeldTabChargeDocumentResponse(ByVal request As TabChargeDocumentResponseReleaseRequestMessage_3_3) As TabChargeDocumentResponseReleaseReplyMessage_3_3
    End Interface
    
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
    
