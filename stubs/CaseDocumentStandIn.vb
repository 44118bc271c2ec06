' Court stand-in (see Program.vb): the CaseDocumentService_3_2 service.
Imports System.ServiceModel
Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.CaseDocumentService

Public Class CaseDocumentStandIn
    Implements ICaseDocumentService_3_2

    ''' <summary>
    ''' Accepts the document for the case the request names (court file number or citation) and
    ''' answers AcceptedByCourt with that case's identifier and today's date, echoing EFileID and
    ''' the submitting agency. A request naming no case, or holding no document, gets a fault.
    ''' </summary>
    Public Function AddCaseDocument(ByVal request As AddCaseDocumentMessage_3_2) As AddCaseDocumentResponseMessage_3_2 Implements ICaseDocumentService_3_2.AddCaseDocument
        Dim document As AddCaseDocument = request.AddCaseDocument
        Dim forCase As String = If(document Is Nothing OrElse document.Items Is Nothing, Nothing, String.Join(", ", document.Items.Select(AddressOf CaseName)))
        Dim binary As AddCaseDocumentDocumentBinaryObject = If(document Is Nothing OrElse document.Document Is Nothing, Nothing, document.Document.BinaryObject)
        If String.IsNullOrEmpty(forCase) OrElse binary Is Nothing OrElse binary.Value Is Nothing Then
            Log("AddCaseDocument: not accepted, no case named or no document")
            Throw New FaultException("AddCaseDocument needs the case it is for and the document.")
        End If
        Log("AddCaseDocument: EFileID " & If(document.EFileID Is Nothing, "(none)", document.EFileID.ID) & ", " & binary.Value.Length & " bytes (" &
            binary.BinaryObjectType.ToString() & ")" & EventName(document.AttachToCaseEvent) & ", accepted for " & forCase)
        Dim accepted As New AddCaseDocumentResponseAcceptedByCourt With {.Items = document.Items, .AcceptedDate = Today}
        Return New AddCaseDocumentResponseMessage_3_2(New AddCaseDocumentResponse With {.EFileID = document.EFileID, .SubmittingAgencyORI = document.SubmittingAgencyORI, .AcceptedByCourt = accepted})
    End Function

    Private Shared Function CaseName(ByVal item As Object) As String
        Dim fileNumber = TryCast(item, CourtFileNumberType)
        If fileNumber IsNot Nothing Then Return "court file " & fileNumber.ID
        Dim citation = TryCast(item, AddCaseDocumentResponseAcceptedByCourtCitationNumber)
        If citation Is Nothing OrElse citation.CitationID Is Nothing Then Return Nothing
        Return "citation " & citation.CitationID.ID & If(citation.IssuingAgencyORI Is Nothing, "", " of " & citation.IssuingAgencyORI.ID)
    End Function

    Private Shared Function EventName(ByVal attach As AddCaseDocumentAttachToCaseEvent) As String
        Dim existing = TryCast(If(attach Is Nothing, Nothing, attach.Item), AddCaseDocumentAttachToCaseEventExistingCaseEvent)
        Dim added = TryCast(If(attach Is Nothing, Nothing, attach.Item), AddCaseDocumentAttachToCaseEventNewCaseEvent)
        If existing IsNot Nothing AndAlso existing.CaseEventText IsNot Nothing Then Return " on existing case event " & existing.CaseEventText.Value
        If added IsNot Nothing AndAlso added.CaseEventText IsNot Nothing Then Return " on new case event " & added.CaseEventText.Value
        Return ""
    End Function
End Class
