' Court stand-in (see Program.vb): the CitationService_3_5 service.
Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService

Public Class CitationStandIn
    Implements ICitationService_3_5

    Private Shared ReadOnly Store As New HeldResponseStore()

    Public Function SubmitCitationDocument(ByVal request As CitationDocumentMessage_3_5) As CitationDocumentMessageReceivedMessage_3_5 Implements ICitationService_3_5.SubmitCitationDocument
        Dim document As CitationDocument = request.CitationDocument
        Dim eFileID As String = If(document Is Nothing OrElse document.EFileID Is Nothing, Nothing, document.EFileID.ID)
        Dim agency As String = If(document Is Nothing OrElse document.SubmittingAgencyORI Is Nothing, Nothing, document.SubmittingAgencyORI.ID)
        Return New CitationDocumentMessageReceivedMessage_3_5(Store.Submit("SubmitCitationDocument", eFileID, agency))
    End Function

    ''' <summary>
    ''' Takes each document of the batch as a submission of its own (the batch's submitting agency
    ''' with the document's EFileID). A batch without documents, or with one lacking an EFileID, is
    ''' not accepted and nothing of it is held.
    ''' </summary>
    Public Function SubmitCitationDocumentBatch(ByVal request As CitationDocumentBatchMessage_3_5) As CitationDocumentBatchMessageReceivedMessage_3_5 Implements ICitationService_3_5.SubmitCitationDocumentBatch
        Dim batch As CitationDocumentBatch = request.CitationDocumentBatch
        Dim documents As CitationDocumentBatchCitationDocument() = If(batch Is Nothing OrElse batch.CitationDocument Is Nothing, {}, batch.CitationDocument)
        Dim agency As String = If(batch Is Nothing OrElse batch.SubmittingAgencyORI Is Nothing, Nothing, batch.SubmittingAgencyORI.ID)
        If documents.Length = 0 OrElse documents.Any(Function(d) d.EFileID Is Nothing OrElse String.IsNullOrEmpty(d.EFileID.ID)) Then
            Log("SubmitCitationDocumentBatch: not accepted, no documents or one without an EFileID")
            Return New CitationDocumentBatchMessageReceivedMessage_3_5(False)
        End If
        Dim received As Boolean = True
        For Each document As CitationDocumentBatchCitationDocument In documents
            received = Store.Submit("SubmitCitationDocumentBatch", document.EFileID.ID, agency) AndAlso received
        Next
        Return New CitationDocumentBatchMessageReceivedMessage_3_5(received)
    End Function

    Public Function PullHeldCitationDocumentResponse(ByVal request As CitationDocumentResponsePullRequestMessage_3_5) As CitationDocumentResponsePullReplyMessage_3_5 Implements ICitationService_3_5.PullHeldCitationDocumentResponse
        Dim reply As New PullReplyXml()
        Dim held As HeldResponse = Store.Pull("PullHeldCitationDocumentResponse", request.PullRequest.RetrievalCode, reply.RemainingMessagesCount)
        If held IsNot Nothing Then
            reply.MessageID = held.MessageID
            reply.MessageXml = held.MessageXml
            reply.MessagePulledCount = held.PulledCount
            reply.MessagePulledCountSpecified = True
        End If
        Return New CitationDocumentResponsePullReplyMessage_3_5(reply)
    End Function

    Public Function ReleaseHeldCitationDocumentResponse(ByVal request As CitationDocumentResponseReleaseRequestMessage_3_5) As CitationDocumentResponseReleaseReplyMessage_3_5 Implements ICitationService_3_5.ReleaseHeldCitationDocumentResponse
        Store.Release("ReleaseHeldCitationDocumentResponse", request.ReleaseRequest.MessageID)
        Return New CitationDocumentResponseReleaseReplyMessage_3_5(New ReleaseReplyXml())
    End Function
End Class
