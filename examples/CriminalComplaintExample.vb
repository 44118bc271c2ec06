' CriminalComplaintService's example: submits a complaint in pull mode, then pulls the response the
' court holds for it and releases that, printing what comes back.
Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.CriminalComplaintService

Public Module CriminalComplaintExample
    Public Sub Run()
        Dim client As New CriminalComplaintService_3_3Client("CriminalComplaintService_3_3_cu")
        ' schemaVersion is a plain string here, and PartyName.Item takes the name object, in this
        ' case a PersonNameType.
        Dim complaint As New CriminalComplaintDocument With {
            .schemaVersion = "3:3",
            .EFileID = New EFileIDType With {.ID = "CC-1001"},
            .SubmittingAgencyORI = New SubmittingAgencyORIType With {.ID = "MN002015J"},
            .Filing = New CriminalComplaintDocumentFiling With {
                .ProsecutingAgencyORI = New ProsecutingAgencyORIType With {.ID = "MN003013A"},
                .ComplaintTypeText = CriminalComplaintDocumentFilingComplaintTypeText.ComplaintSummons,
                .CourtJurisdictionORI = New CourtJurisdictionORIType With {.ID = "MN003015J"}},
            .Defendant = New DefendantType With {
                .PartyName = New PartyNameType With {.Item = New PersonNameType With {.PersonGivenName = "Patrick", .PersonSurName = "Star"}}}}
        Dim hold As New HoldResponse With {.RetrievalCode = "ComplaintResponses"}
        ' Passing hold as the first argument asks for the response to be held under its
        ' RetrievalCode.
        Console.WriteLine("CriminalComplaintService: complaint CC-1001 submitted (pull), received: " & client.SubmitCriminalComplaintDocument(hold, Nothing, complaint))

        Dim agency As SubmittingAgencyORIType = Nothing
        Dim reply As PullReplyXml = Nothing
        ' This pull hands its results back through agency and reply, which start as Nothing and
        ' are filled by the call; its RetrievalCode has to match the one sent with the complaint.
        client.PullHeldCriminalComplaintDocumentResponse(New PullRequestXml With {.RetrievalCode = hold.RetrievalCode}, agency, reply)
        ' Only one pull is made and MessageXml is read without a check, so this expects the
        ' response to be held already.
        Console.WriteLine("  pulled " & reply.MessageID & " (pulled " & reply.MessagePulledCount & " time(s), " & reply.RemainingMessagesCount & " more held): " & reply.MessageXml.OuterXml)

        ' messageProducedDateTimeSpecified must be True, or the serializer leaves the date out of
        ' the release request.
        client.ReleaseHeldCriminalComplaintDocumentResponse(New ReleaseRequestXml With {.MessageID = reply.MessageID, .messageProducedDateTime = Now, .messageProducedDateTimeSpecified = True})
        Console.WriteLine("  released " & reply.MessageID)
        client.Close()
    End Sub
End Module
