' Looks up two court file numbers with one client and closes it only after both calls. For each
' number it prints either the found case's title, filing date and charges, or the reply's request
' error when no CaseInformation comes back.
Imports Fenlevel.Integration.ServiceCatalog.Sample.v4.CaseGetService

' CaseGetService: asks the court for a case it holds and for one it does not, by court file number.
Public Module CaseGetExample
    Public Sub Run()
        Dim client As New CaseGetService_3_6Client("CaseGetService_3_6_cu")
        For Each number As String In {"27-CR-24-1001", "27-CR-24-9999"}
            Dim reply As CaseGetReply = client.CaseGet(New CaseGetRequest With {.CourtFileNumber = New CourtFileNumberType With {.ID = number}})
            Dim found As CaseInformation = reply.CaseInformation
            If found Is Nothing Then
                Console.WriteLine("CaseGet " & number & ": error " & reply.CaseRequest.CaseRequestError.code & ": " & reply.CaseRequest.CaseRequestError.Value)
                Continue For
            End If
            Console.WriteLine("CaseGet " & number & ": " & found.CourtCaseHeaderGroup.CaseTitle & ", filed " & found.CourtCaseHeaderGroup.CaseFiledDateTime.ToString("yyyy-MM-dd"))
            For Each charge As CaseInformationCharge In found.Charge
                Console.WriteLine("  charge " & charge.ChargeSequenceID.ID & ": " & charge.OffenseDescriptionText & " (" & charge.MinnesotaOffenseCode & ")")
            Next
        Next
        client.Close()
    End Sub
End Module
