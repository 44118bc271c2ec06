' Covers both submit modes of the criminal complaint service. Pull mode, with a HoldResponse,
' holds a response for a later pull and release. Push mode, with a ResponseTo address, only
' records the address. Pull always uses the retrieval code "Complaints", so both tests read the
' same queue. The push test's empty-queue check therefore relies on the pull test having released
' its message.
Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.CriminalComplaintService

<Collection("Court stand-in")>
Public Class CriminalComplaintTests

    Private Shared Function Complaint() As CriminalComplaintDocument
        Return New CriminalComplaintDocument With {.EFileID = New EFileIDType With {.ID = "CC-77"}, .SubmittingAgencyORI = New SubmittingAgencyORIType With {.ID = "MN002015J"}}
    End Function

    Private Shared Function Pull(ByVal client As CriminalComplaintService_3_3Client) As PullReplyXml
        Dim reply As PullReplyXml = Nothing
        ' The reply comes back through the third argument rather than as the return value, so it
        ' starts as Nothing.
        client.PullHeldCriminalComplaintDocumentResponse(New PullRequestXml With {.RetrievalCode = "Complaints"}, Nothing, reply)
        Return reply
    End Function

    <Fact>
    Public Sub SubmitsInPullModeThenPullsAndReleases()
        Dim client As New CriminalComplaintService_3_3Client("CriminalComplaintService_3_3_cu")
        Assert.True(client.SubmitCriminalComplaintDocument(New HoldResponse With {.RetrievalCode = "Complaints"}, Nothing, Complaint()))
        Dim reply As PullReplyXml = Pull(client)
        Assert.Contains("<EFileID>CC-77</EFileID>", reply.MessageXml.OuterXml)
        Assert.Equal(1, reply.MessagePulledCount)
        Assert.Equal(0, reply.RemainingMessagesCount)
        client.ReleaseHeldCriminalComplaintDocumentResponse(New ReleaseRequestXml With {.MessageID = reply.MessageID})
        Assert.Null(Pull(client).MessageXml)
        client.Close()
    End Sub

    <Fact>
    Public Sub SubmitInPushModeIsAcceptedAndHoldsNothing()
        Dim client As New CriminalComplaintService_3_3Client("CriminalComplaintService_3_3_cu")
        Using run As New ProgramRun()
            Assert.True(client.SubmitCriminalComplaintDocument(Nothing, New ResponseTo With {.Address = "https://receiver.example"}, Complaint()))
            Assert.Contains("ResponseTo https://receiver.example recorded", run.Log)
        End Using
        ' This pull runs after the push submit to show that push mode left nothing held under
        ' "Complaints".
        Dim reply As PullReplyXml = Pull(client)
        Assert.Null(reply.MessageXml)
        Assert.Equal(0, reply.RemainingMessagesCount)
        client.Close()
    End Sub
End Class
