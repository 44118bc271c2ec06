' Court stand-in (see Program.vb): the CriminalComplaintService_3_3 service.
Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.CriminalComplaintService

Public Class CriminalComplaintStandIn
    Implements ICriminalComplaintService_3_3

    Private Shared ReadOnly Store As New HeldResponseStore()

    Public Function SubmitCriminalComplaintDocument(ByVal request As CriminalComplaintDocumentMessage_3_3) As CriminalComplaintDocumentMessageReceivedMessage_3_3 Implements ICriminalComplaintService_3_3.SubmitCriminalComplaintDocument
        Dim document As CriminalComplaintDocument = request.CriminalComplaintDocument
        Dim eFileID As String = If(document Is Nothing OrElse document.EFileID Is Nothing, Nothing, document.EFileID.ID)
        Dim agency As String = If(document Is Nothing OrElse document.SubmittingAgencyORI Is Nothing, Nothing, document.SubmittingAgencyORI.ID)
        Return New CriminalComplaintDocumentMessageReceivedMessage_3_3(Store.Submit("SubmitCriminalComplaintDocument", eFileID, agency))
    End Function

    Public Function PullHeldCriminalComplaintDocumentResponse(ByVal request As CriminalComplaintDocumentResponsePullRequestMessage_3_3) As CriminalComplaintDocumentResponsePullReplyMessage_3_3 Implements ICriminalComplaintService_3_3.PullHeldCriminalComplaintDocumentResponse
        Dim reply As New PullReplyXml With {.RetrievalCode = request.PullRequest.RetrievalCode}
        Dim held As HeldResponse = Store.Pull("PullHeldCriminalComplaintDocumentResponse", reply.RetrievalCode, reply.RemainingMessagesCount)
        If held Is Nothing Then Return New CriminalComplaintDocumentResponsePullReplyMessage_3_3(Nothing, Nothing, reply)
        reply.MessageID = held.MessageID
        reply.MessageXml = held.MessageXml
        reply.MessagePulledCount = held.PulledCount
        reply.MessagePulledCountSpecified = True
        Return New CriminalComplaintDocumentResponsePullReplyMessage_3_3(New EFileIDType With {.ID = held.EFileID}, New SubmittingAgencyORIType With {.ID = held.SubmittingAgency}, reply)
    End Function

    Public Function ReleaseHeldCriminalComplaintDocumentResponse(ByVal request As CriminalComplaintDocumentResponseReleaseRequestMessage_3_3) As CriminalComplaintDocumentResponseReleaseReplyMessage_3_3 Implements ICriminalComplaintService_3_3.ReleaseHeldCriminalComplaintDocumentResponse
        Store.Release("ReleaseHeldCriminalComplaintDocumentResponse", request.ReleaseRequest.MessageID)
        Return New CriminalComplaintDocumentResponseReleaseReplyMessage_3_3(New ReleaseReplyXml())
    End Function
End Class
