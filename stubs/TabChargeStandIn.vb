' Court stand-in (see Program.vb): the TabChargeService_3_3 service.
Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService

Public Class TabChargeStandIn
    Implements ITabChargeService_3_3

    Private Shared ReadOnly Store As New HeldResponseStore()

    Public Function SubmitTabChargeDocument(ByVal request As TabChargeDocumentMessage_3_3) As TabChargeDocumentMessageReceivedMessage_3_3 Implements ITabChargeService_3_3.SubmitTabChargeDocument
        Dim document As TabChargeDocument = request.TabChargeDocument
        Dim eFileID As String = If(document Is Nothing OrElse document.EFileID Is Nothing, Nothing, document.EFileID.ID)
        Dim agency As String = If(document Is Nothing OrElse document.SubmittingAgencyORI Is Nothing, Nothing, document.SubmittingAgencyORI.ID)
        Return New TabChargeDocumentMessageReceivedMessage_3_3(Store.Submit("SubmitTabChargeDocument", eFileID, agency))
    End Function

    Public Function PullHeldTabChargeDocumentResponse(ByVal request As TabChargeDocumentResponsePullRequestMessage_3_3) As TabChargeDocumentResponsePullReplyMessage_3_3 Implements ITabChargeService_3_3.PullHeldTabChargeDocumentResponse
        Dim reply As New PullReplyXml With {.RetrievalCode = request.PullRequest.RetrievalCode}
        Dim held As HeldResponse = Store.Pull("PullHeldTabChargeDocumentResponse", reply.RetrievalCode, reply.RemainingMessagesCount)
        If held Is Nothing Then Return New TabChargeDocumentResponsePullReplyMessage_3_3(Nothing, Nothing, reply)
        reply.MessageID = held.MessageID
        reply.MessageXml = held.MessageXml
        reply.MessagePulledCount = held.PulledCount
        reply.MessagePulledCountSpecified = True
        Return New TabChargeDocumentResponsePullReplyMessage_3_3(New EFileIDType With {.ID = held.EFileID}, New SubmittingAgencyORIType With {.ID = held.SubmittingAgency}, reply)
    End Function

    Public Function ReleaseHeldTabChargeDocumentResponse(ByVal request As TabChargeDocumentResponseReleaseRequestMessage_3_3) As TabChargeDocumentResponseReleaseReplyMessage_3_3 Implements ITabChargeService_3_3.ReleaseHeldTabChargeDocumentResponse
        Store.Release("ReleaseHeldTabChargeDocumentResponse", request.ReleaseRequest.MessageID)
        Return New TabChargeDocumentResponseReleaseReplyMessage_3_3(New ReleaseReplyXml())
    End Function
End Class
