Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.TabChargeService

<Collection("Court stand-in")>
Public Class TabChargeTests

    Private Shared Function Pull(ByVal retrievalCode As String) As PullReplyXml
        Dim reply As PullReplyXml = Nothing
        Dim agency As SubmittingAgencyORIType = Nothing
        Dim client As New TabChargeService_3_3Client("TabChargeService_3_3_cu")
        ' Agency and reply are filled through the second and third arguments. Only the reply is
        ' used.
        client.PullHeldTabChargeDocumentResponse(New PullRequestXml With {.RetrievalCode = retrievalCode}, agency, reply)
        client.Close()
        Return reply
    End Function

    <Fact>
    Public Sub MainSubmitsInPullModeThenPullsAndReleases()
        Using run As New ProgramRun()
            SubmitTabCharge.Main()
            ' Exactly one message box appears, and its text shows which mode was used.
            Assert.Equal({"Message submitted (pull)"}, run.Messages)
            Assert.Contains("EFileID 123456 accepted, response held under MyResponses", run.Log)
            Assert.Contains("pulled (1), 0 remaining under MyResponses", run.Log)
            Assert.Contains("released", run.Log)
        End Using
        Dim after As PullReplyXml = Pull("MyResponses")
        Assert.Null(after.MessageXml)
        Assert.Equal(0, after.RemainingMessagesCount)
    End Sub

    <Fact>
    Public Sub SubmitInPushModeHoldsNothing()
        Using run As New ProgramRun()
            SubmitTabCharge.Submit(False)
            Assert.Equal({"Message submitted (push)"}, run.Messages)
            Assert.Contains("ResponseTo https://myreceiverservice.ext recorded", run.Log)
        End Using
        Assert.Null(Pull("MyResponses").MessageXml)
    End Sub

    <Fact>
    Public Sub PullsWithoutReleaseAreCountedAndTheEighthRaises()
        Using New ProgramRun()
            SubmitTabCharge.Submit(True)
        End Using
        Dim reply As PullReplyXml = Nothing
        ' Each pull without a release returns the same held message with its pulled count raised
        ' by one, from 1 to 7.
        For count As Integer = 1 To 7
            reply = Pull("MyResponses")
            Assert.Equal(count, reply.MessagePulledCount)
        Next
        ' The program's own PullResponses makes the eighth pull, and the call raises an exception
        ' whose message contains "pulled 8".
        Dim raised As Exception = Assert.ThrowsAny(Of Exception)(Sub() SubmitTabCharge.PullResponses())
        Assert.Contains("pulled 8", raised.Message)
        ' Releasing with the last reply's MessageID clears the held message, so later tests find
        ' nothing under MyResponses.
        SubmitTabCharge.ReleaseResponse(reply)
        Assert.Null(Pull("MyResponses").MessageXml)
    End Sub

    <Fact>
    Public Sub PullWithNothingHeldReturnsNoMessage()
        Dim reply As PullReplyXml = Pull("NothingHeldHere")
        Assert.Null(reply.MessageID)
        Assert.Null(reply.MessageXml)
        Assert.Equal(0, reply.RemainingMessagesCount)
    End Sub
End Class
