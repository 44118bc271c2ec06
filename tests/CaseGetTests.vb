Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.CaseGetService

<Collection("Court stand-in")>
Public Class CaseGetTests

    Private Shared Function CaseGet(ByVal courtFileNumber As String) As CaseGetReply
        Dim client As New CaseGetService_3_6Client("CaseGetService_3_6_cu")
        Dim reply As CaseGetReply = client.CaseGet(New CaseGetRequest With {.CourtFileNumber = New CourtFileNumberType With {.ID = courtFileNumber}})
        client.Close()
        Return reply
    End Function

    <Fact>
    Public Sub CaseGetFindsAHeldCaseByItsCourtFileNumber()
        Dim reply As CaseGetReply = CaseGet("62-CR-23-0777")
        ' When a case is found, CaseRequestError stays null and the requested number is echoed in
        ' both the request part and the case header.
        Assert.Null(reply.CaseRequest.CaseRequestError)
        Assert.Equal("62-CR-23-0777", reply.CaseRequest.CourtFileNumber.ID)
        Assert.Equal("62-CR-23-0777", reply.CaseInformation.CourtCaseHeaderGroup.CourtFileNumber.ID)
        Assert.Equal("State of Minnesota vs. Lee Jordan", reply.CaseInformation.CourtCaseHeaderGroup.CaseTitle)
    End Sub

    <Fact>
    Public Sub AnUnknownCaseGetsCaseRequestError()
        Dim reply As CaseGetReply = CaseGet("27-CR-24-9999")
        Assert.Null(reply.CaseInformation)
        ' Under the XmlSerializer Specified pattern, code is only carried when codeSpecified is
        ' True, so both are checked.
        Assert.True(reply.CaseRequest.CaseRequestError.codeSpecified)
        Assert.Equal(CourtStandIn.CaseGetStandIn.CaseNotFound, reply.CaseRequest.CaseRequestError.code)
        Assert.Equal("No case found for court file number 27-CR-24-9999", reply.CaseRequest.CaseRequestError.Value)
    End Sub

    <Fact>
    Public Sub CaseInformationKeepsTheNestedChargeAndPartyData()
        Dim found As CaseInformation = CaseGet("27-CR-24-1001").CaseInformation
        Dim name = DirectCast(found.SubjectParties.CaseDefendant(0).PartyName(0).Item, PersonNameType)
        Assert.Equal({"Dana", "Reyes"}, {name.PersonGivenName, name.PersonSurName})
        Assert.Equal({"Speeding 15 mph over the limit", "Driving after suspension"}, found.Charge.Select(Function(c) c.OffenseDescriptionText))
        Assert.Equal(New Date(2024, 2, 28), found.Charge(1).OffenseDate)
        Assert.Equal("24001234", found.Charge(0).Arrest.ArrestingAgencyControlNumber.ID)
        Assert.Equal("C24-55501", found.CitationDocument(0).Citation.CitationNumber.ID)
    End Sub
End Class
