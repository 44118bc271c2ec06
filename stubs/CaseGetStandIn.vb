' Court stand-in (see Program.vb): the CaseGetService_3_6 service. It answers from the cases in
' cases.xml beside it, read once at start: the case the request names (by court file number,
' citation number or control number) comes back whole as CaseInformation; for any other the
' reply's CaseRequestError says that no case was found.
Imports System.IO
Imports System.Xml.Serialization
Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.CaseGetService

Public Class CaseGetStandIn
    Implements ICaseGetService_3_6

    Public Const CaseNotFound As Integer = 1

    Private Shared ReadOnly Cases As CaseInformation() = ReadCases(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "cases.xml"))

    Private Shared Function ReadCases(ByVal file As String) As CaseInformation()
        Dim serializer As New XmlSerializer(GetType(CaseInformation()), New XmlRootAttribute("Cases") With {.Namespace = "http://www.courts.state.mn.us/CourtXML/3"})
        Using stream As FileStream = IO.File.OpenRead(file)
            Return CType(serializer.Deserialize(stream), CaseInformation())
        End Using
    End Function

    Public Function CaseGet(ByVal request As CaseGetRequestMessage_3_6) As CaseGetReplyMessage_3_6 Implements ICaseGetService_3_6.CaseGet
        Dim asked As CaseGetRequest = request.CaseGetRequest
        Dim echo As New CaseGetReplyCaseRequest With {.CourtFileNumber = asked.CourtFileNumber}
        Dim named As String = "a request that names none"
        Dim found As CaseInformation = Nothing
        If asked.CourtFileNumber IsNot Nothing Then
            named = "court file number " & asked.CourtFileNumber.ID
            found = Cases.FirstOrDefault(Function(c) c.CourtCaseHeaderGroup.CourtFileNumber.ID = asked.CourtFileNumber.ID)
        ElseIf asked.Citation IsNot Nothing Then
            echo.Citation = New CaseGetReplyCaseRequestCitation With {.CitationNumber = asked.Citation.CitationNumber, .IssuingAgencyORI = asked.Citation.IssuingAgencyORI}
            named = "citation " & asked.Citation.CitationNumber.ID
            found = Cases.FirstOrDefault(Function(c) If(c.CitationDocument, {}).Any(Function(d) d.Citation.CitationNumber.ID = asked.Citation.CitationNumber.ID))
        ElseIf asked.ControlNumber IsNot Nothing Then
            Dim names As ItemsChoiceType() = asked.ControlNumber.ItemsElementName
            echo.ControlNumber = New CaseGetReplyCaseRequestControlNumber With {.Items = asked.ControlNumber.Items,
                .ItemsElementName = names.Select(Function(n) CType([Enum].Parse(GetType(ItemsChoiceType1), n.ToString()), ItemsChoiceType1)).ToArray()}
            For i As Integer = 0 To names.Length - 1
                Dim number As ControlNumberType = TryCast(asked.ControlNumber.Items(i), ControlNumberType)
                If number Is Nothing OrElse found IsNot Nothing Then Continue For
                Dim name As ItemsChoiceType = names(i)
                named = "control number " & number.ID
                found = Cases.FirstOrDefault(Function(c) If(c.Charge, {}).Any(Function(charge) ControlNumber(charge, name) = number.ID))
            Next
        End If
        If found Is Nothing Then
            echo.CaseRequestError = New CaseGetReplyCaseRequestCaseRequestError With {.code = CaseNotFound, .codeSpecified = True, .Value = "No case found for " & named}
            Program.Log("CaseGet: " & echo.CaseRequestError.Value)
        Else
            Program.Log("CaseGet: " & named & " found: " & found.CourtCaseHeaderGroup.CaseTitle)
        End If
        Return New CaseGetReplyMessage_3_6(New CaseGetReply With {.CaseRequest = echo, .CaseInformation = found})
    End Function

    ''' <summary>The charge's arresting or reporting agency control number, as the element name says.</summary>
    Private Shared Function ControlNumber(ByVal charge As CaseGetChargeType, ByVal name As ItemsChoiceType) As String
        Dim number As ControlNumberType = Nothing
        If name = ItemsChoiceType.ArrestingAgencyControlNumber AndAlso charge.Arrest IsNot Nothing Then number = charge.Arrest.ArrestingAgencyControlNumber
        If name = ItemsChoiceType.ReportingAgencyControlNumber AndAlso charge.Report IsNot Nothing Then number = charge.Report.ReportingAgencyControlNumber
        Return If(number Is Nothing, Nothing, number.ID)
    End Function
End Class
