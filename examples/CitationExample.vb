' One client and one HoldResponse serve both submissions, so the single citation and each document
' of the batch leave their responses under the same RetrievalCode. The loop then pulls by that
' code and releases each pulled message by its MessageID before pulling again. It stops only when
' a pull comes back without MessageXml, so it depends on each release keeping that message out of
' the next pull.
Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService

' CitationService: submits one citation and a batch of two in pull mode, then pulls and releases
' the held responses until none remain.
Public Module CitationExample
    Public Sub Run()
        Dim client As New CitationService_3_5Client("CitationService_3_5_cu")
        Dim hold As New HoldResponse With {.RetrievalCode = "CitationExample"}
        Dim agency As New SubmittingAgencyORIType With {.ID = "MN0270000"}
        Dim citation As New CitationDocument With {.EFileID = New EFileIDType With {.ID = "CIT-1001"}, .SubmittingAgencyORI = agency}
        Console.WriteLine("SubmitCitationDocument CIT-1001: received " & client.SubmitCitationDocument(hold, Nothing, citation))
        ' The submitting agency is set once on the batch; its documents carry only their own
        ' EFileIDs.
        Dim batch As New CitationDocumentBatch With {.SubmittingAgencyORI = agency, .batchNumber = "B-1", .submittedDateTime = Now, .CitationDocument = {
            New CitationDocumentBatchCitationDocument With {.EFileID = New EFileIDType With {.ID = "CIT-1002"}},
            New CitationDocumentBatchCitationDocument With {.EFileID = New EFileIDType With {.ID = "CIT-1003"}}}}
        Console.WriteLine("SubmitCitationDocumentBatch CIT-1002, CIT-1003: received " & client.SubmitCitationDocumentBatch(hold, Nothing, batch))
        Do
            Dim reply As PullReplyXml = client.PullHeldCitationDocumentResponse(New PullRequestXml With {.RetrievalCode = hold.RetrievalCode})
            ' An empty pull is recognised by MessageXml being Nothing, and its remaining count is
            ' still printed.
            If reply.MessageXml Is Nothing Then
                Console.WriteLine("Pulled nothing, " & reply.RemainingMessagesCount & " remaining")
                Exit Do
            End If
            Console.WriteLine("Pulled " & reply.MessageID & " (pull " & reply.MessagePulledCount & ", " & reply.RemainingMessagesCount & " remaining): " & reply.MessageXml.OuterXml)
            client.ReleaseHeldCitationDocumentResponse(New ReleaseRequestXml With {.MessageID = reply.MessageID})
            Console.WriteLine("Released " & reply.MessageID)
        Loop
        client.Close()
    End Sub
End Module
