' Runs one short routine per service library against the court stand-in (start it first, see
' README) and prints what comes back. SubmitTabCharge is TabChargeService's example.
Public Module Program
    Public Sub Main()
        CaseGetExample.Run()
        CaseDocumentExample.Run()
        CitationExample.Run()
        CriminalComplaintExample.Run()
    End Sub
End Module
