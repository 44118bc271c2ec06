Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.CitationService

<Collection("Court stand-in")>
Public Class CitationTests

    ''' <summary>
    ''' One agency is shared by single and batch submissions, and the expected XML embeds its ID
    ''' MN0270000.
    ''' </summary>
    Private Shared ReadOnly Agency As New SubmittingAgencyORIType With {.ID = "MN0270000"}

    Private Shared Function Pull(ByVal client As CitationService_3_5Client, ByVal retrievalCode As String) As PullReplyXml
        Return client.PullHeldCitationDocumentResponse(New PullRequestXml With {.RetrievalCode = retrievalCode})
    End Function

    Private Shared Function BatchDocument(ByVal eFileID As String) As CitationDocumentBatchCitationDocument
        Return New CitationDocumentBatchCitationDocument With {.EFileID = New EFileIDType With {.ID = eFileID}}
    End Function

    <Fact>
    Public Sub SubmitInPullModeThenPullAndRelease()
        Using client As New CitationService_3_5Client("CitationService_3_5_cu")
            Dim document As New CitationDocument With {.EFileID = New EFileIDType With {.ID = "CIT-1"}, .SubmittingAgencyORI = Agency}
            ' A HoldResponse with Nothing for the other reply option selects pull mode. The call
            ' returns True when the document is accepted.
            Assert.True(client.SubmitCitationDocument(New HoldResponse With {.RetrievalCode = "CitationJob"}, Nothing, document))
            Dim reply As PullReplyXml = Pull(client, "CitationJob")
            ' The check is a plain string match on OuterXml, so any change in element order or
            ' whitespace in the held message breaks it.
            Assert.Contains("<EFileID>CIT-1</EFileID><SubmittingAgencyORI>MN0270000</SubmittingAgencyORI>", reply.MessageXml.OuterXml)
            Assert.Equal(1, reply.MessagePulledCount)
            Assert.Equal(0, reply.RemainingMessagesCount)
            client.ReleaseHeldCitationDocumentResponse(New ReleaseRequestXml With {.MessageID = reply.MessageID})
            ' After release, a pull under the same code comes back without a message.
            Assert.Null(Pull(client, "CitationJob").MessageXml)
        End Using
    End Sub

    <Fact>
    Public Sub BatchHoldsAResponseForEachDocument()
        Using client As New CitationService_3_5Client("CitationService_3_5_cu")
            Dim batch As New CitationDocumentBatch With {.SubmittingAgencyORI = Agency, .CitationDocument = {BatchDocument("CIT-2"), BatchDocument("CIT-3")}}
            Assert.True(client.SubmitCitationDocumentBatch(New HoldResponse With {.RetrievalCode = "CitationBatch"}, Nothing, batch))
            ' Each tuple pairs an expected EFile ID with the count left after pulling it. Pulling
            ' CIT-2 leaves CIT-3 (1), then pulling CIT-3 leaves 0. The release inside the loop is
            ' needed, because without it the next pull would return CIT-2 again.
            For Each expected In {("CIT-2", 1), ("CIT-3", 0)}
                Dim reply As PullReplyXml = Pull(client, "CitationBatch")
                Assert.Contains("<EFileID>" & expected.Item1 & "</EFileID><SubmittingAgencyORI>MN0270000</SubmittingAgencyORI>", reply.MessageXml.OuterXml)
                Assert.Equal(expected.Item2, reply.RemainingMessagesCount)
                client.ReleaseHeldCitationDocumentResponse(New ReleaseRequestXml With {.MessageID = reply.MessageID})
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PullWithNothingHeldReturnsNoMessage()
        Using client As New CitationService_3_5Client("CitationService_3_5_cu")
            ' An unknown retrieval code yields an empty reply rather than a fault.
            Dim reply As PullReplyXml = Pull(client, "NothingHeldHere")
            Assert.Null(reply.MessageID)
            Assert.Null(reply.MessageXml)
            Assert.Equal(0, reply.RemainingMessagesCount)
        End Using
    End Sub
End Class
