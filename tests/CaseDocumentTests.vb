Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.CaseDocumentService

<Collection("Court stand-in")>
Public Class CaseDocumentTests

    Private Shared Function AddTo(ByVal forCase As Object) As AddCaseDocumentResponse
        Dim client As New CaseDocumentService_3_2Client("CaseDocumentService_3_2_cu")
        ' Items is typed Object, so either a court file number or a citation number fits. Each
        ' test then reads back the same kind from AcceptedByCourt.Items.
        Dim response As AddCaseDocumentResponse = client.AddCaseDocument(New AddCaseDocument With {
            .EFileID = New EFileIDType With {.ID = "E-77"},
            .SubmittingAgencyORI = New SubmittingAgencyORIType With {.ID = "MN0270000"},
            .Items = New Object() {forCase},
            .Document = New AddCaseDocumentDocument With {.BinaryObject = New AddCaseDocumentDocumentBinaryObject With {
                .BinaryObjectType = AddCaseDocumentDocumentBinaryObjectBinaryObjectType.imagetiff, .Value = {1, 2, 3}}},
            .AttachToCaseEvent = New AddCaseDocumentAttachToCaseEvent With {.Item = New AddCaseDocumentAttachToCaseEventExistingCaseEvent With {
                .CaseEventText = New CaseEventTypeCodeTextType With {.Value = "Hearing"}}}})
        client.Close()
        Return response
    End Function

    <Fact>
    Public Sub AcceptanceNamesTheCourtFileSent()
        Dim response As AddCaseDocumentResponse = AddTo(New CourtFileNumberType With {.ID = "27-CR-24-1234"})
        Assert.Equal("E-77", response.EFileID.ID)
        Assert.Equal("MN0270000", response.SubmittingAgencyORI.ID)
        Assert.Equal("27-CR-24-1234", Assert.IsType(Of CourtFileNumberType)(Assert.Single(response.AcceptedByCourt.Items)).ID)
        Assert.Equal(Today, response.AcceptedByCourt.AcceptedDate)
    End Sub

    <Fact>
    Public Sub AcceptanceNamesTheCitationSent()
        Dim response As AddCaseDocumentResponse = AddTo(New AddCaseDocumentResponseAcceptedByCourtCitationNumber With {
            .CitationID = New CitationNumberType With {.ID = "C-555"}, .IssuingAgencyORI = New IssuingAgencyORIType With {.ID = "MN0270100"}})
        ' A citation is accepted as a single item that keeps both its citation ID and its issuing
        ' agency.
        Dim citation = Assert.IsType(Of AddCaseDocumentResponseAcceptedByCourtCitationNumber)(Assert.Single(response.AcceptedByCourt.Items))
        Assert.Equal("C-555", citation.CitationID.ID)
        Assert.Equal("MN0270100", citation.IssuingAgencyORI.ID)
    End Sub
End Class
