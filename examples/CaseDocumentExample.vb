' CaseDocumentService: adds a document to a case and prints the court's acceptance.
Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.CaseDocumentService

Public Module CaseDocumentExample
    Public Sub Run()
        ' Items is an object array that names the case; here it holds one CourtFileNumberType,
        ' which the printing below casts back. The document bytes are plain ASCII text labelled as
        ' PDF. CaseEventDateTimeSpecified has to be True, or the XML serializer leaves
        ' CaseEventDateTime out of the request.
        Dim request As New AddCaseDocument With {
            .EFileID = New EFileIDType With {.ID = "DOC-20240001"},
            .SubmittingAgencyORI = New SubmittingAgencyORIType With {.ID = "MN0270000"},
            .Items = New Object() {New CourtFileNumberType With {.ID = "27-CR-24-1234"}},
            .Document = New AddCaseDocumentDocument With {.BinaryObject = New AddCaseDocumentDocumentBinaryObject With {
                .BinaryObjectType = AddCaseDocumentDocumentBinaryObjectBinaryObjectType.applicationpdf,
                .Value = Text.Encoding.ASCII.GetBytes("%PDF-1.4 affidavit")}},
            .AttachToCaseEvent = New AddCaseDocumentAttachToCaseEvent With {.Item = New AddCaseDocumentAttachToCaseEventNewCaseEvent With {
                .CaseEventText = New CaseEventTypeCodeTextType With {.Value = "Affidavit"},
                .CaseEventDateTime = Now, .CaseEventDateTimeSpecified = True}}}
        ' The string names the client endpoint configuration, so the address and binding come from
        ' the application's configuration file.
        Dim client As New CaseDocumentService_3_2Client("CaseDocumentService_3_2_cu")
        Dim response As AddCaseDocumentResponse = client.AddCaseDocument(request)
        client.Close()
        Dim accepted As AddCaseDocumentResponseAcceptedByCourt = response.AcceptedByCourt
        ' CType expects the first item echoed back in AcceptedByCourt to be a court file number,
        ' as sent in the request.
        Console.WriteLine("CaseDocumentService: document " & response.EFileID.ID & " from " & response.SubmittingAgencyORI.ID &
                          " accepted by the court for court file " & CType(accepted.Items(0), CourtFileNumberType).ID &
                          " on " & accepted.AcceptedDate.ToString("yyyy-MM-dd"))
    End Sub
End Module
