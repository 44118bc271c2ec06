' Court stand-in (see Program.vb): the responses a service holds for a later pull, and the reading of
' the HoldResponse and ResponseTo headers, which Mono's WCF leaves out of the typed message.
Imports System.ServiceModel
Imports System.Xml

Public Class HeldResponse
    Public MessageID As String
    Public MessageXml As XmlElement
    Public PulledCount As Integer
    Public EFileID As String
    Public SubmittingAgency As String
End Class

Public Class HeldResponseStore
    Private ReadOnly held As New Dictionary(Of String, List(Of HeldResponse))

    ''' <summary>
    ''' Takes a submitted document: with a HoldResponse header its response is held under that
    ''' RetrievalCode; with ResponseTo the address is recorded and nothing is sent there. Returns
    ''' False (not accepted) for a document without an EFileID or a submission with neither header.
    ''' </summary>
    Public Function Submit(ByVal operation As String, ByVal eFileID As String, ByVal agency As String) As Boolean
        Dim retrievalCode As String = HeaderText("HoldResponse", "RetrievalCode")
        Dim address As String = HeaderText("ResponseTo", "Address")
        If String.IsNullOrEmpty(eFileID) Then
            Log(operation & ": not accepted, no EFileID")
            Return False
        ElseIf Not String.IsNullOrEmpty(retrievalCode) Then
            Hold(retrievalCode, eFileID, agency)
            Log(operation & ": EFileID " & eFileID & " accepted, response held under " & retrievalCode)
        ElseIf Not String.IsNullOrEmpty(address) Then
            Log(operation & ": EFileID " & eFileID & " accepted, ResponseTo " & address & " recorded (nothing sent)")
        Else
            Log(operation & ": not accepted, neither HoldResponse nor ResponseTo")
            Return False
        End If
        Return True
    End Function

    Public Sub Hold(ByVal retrievalCode As String, ByVal eFileID As String, ByVal agency As String)
        Dim doc As New XmlDocument()
        Dim root As XmlElement = doc.CreateElement("SubmissionReceived", "urn:court-stand-in")
        root.AppendChild(doc.CreateElement("EFileID", root.NamespaceURI)).InnerText = eFileID
        root.AppendChild(doc.CreateElement("SubmittingAgencyORI", root.NamespaceURI)).InnerText = agency
        root.AppendChild(doc.CreateElement("ReceivedDateTime", root.NamespaceURI)).InnerText = XmlConvert.ToString(Now, XmlDateTimeSerializationMode.Local)
        Dim response As New HeldResponse With {.MessageID = "urn:uuid:" & Guid.NewGuid().ToString(), .MessageXml = root, .EFileID = eFileID, .SubmittingAgency = agency}
        SyncLock held
            If Not held.ContainsKey(retrievalCode) Then held(retrievalCode) = New List(Of HeldResponse)
            held(retrievalCode).Add(response)
        End SyncLock
    End Sub

    ''' <summary>
    ''' The oldest response held under retrievalCode, its pull count raised by one, or Nothing;
    ''' remaining is the number of other responses still held under that code.
    ''' </summary>
    Public Function Pull(ByVal operation As String, ByVal retrievalCode As String, ByRef remaining As Integer) As HeldResponse
        Dim response As HeldResponse = Nothing
        SyncLock held
            Dim list As List(Of HeldResponse) = Nothing
            If retrievalCode IsNot Nothing AndAlso held.TryGetValue(retrievalCode, list) AndAlso list.Count > 0 Then
                response = list(0)
                response.PulledCount += 1
                remaining = list.Count - 1
            Else
                remaining = 0
            End If
        End SyncLock
        If response Is Nothing Then
            Log(operation & ": nothing held under " & retrievalCode)
        Else
            Log(operation & ": " & response.MessageID & " pulled (" & response.PulledCount & "), " & remaining & " remaining under " & retrievalCode)
        End If
        Return response
    End Function

    Public Function Release(ByVal operation As String, ByVal messageID As String) As Boolean
        SyncLock held
            For Each list As List(Of HeldResponse) In held.Values
                Dim index As Integer = list.FindIndex(Function(r) r.MessageID = messageID)
                If index >= 0 Then
                    list.RemoveAt(index)
                    Log(operation & ": " & messageID & " released")
                    Return True
                End If
            Next
        End SyncLock
        Log(operation & ": " & messageID & " not held")
        Return False
    End Function

    ''' <summary>
    ''' The text of child childName in the incoming header headerName, or Nothing. Mono's client
    ''' writes a header by its fields (childName & "Field"), .NET's by its properties.
    ''' </summary>
    Public Shared Function HeaderText(ByVal headerName As String, ByVal childName As String) As String
        Dim headers As Channels.MessageHeaders = OperationContext.Current.IncomingMessageHeaders
        For i As Integer = 0 To headers.Count - 1
            If headers(i).Name = headerName Then
                Dim doc As New XmlDocument()
                doc.Load(headers.GetReaderAtHeader(i))
                For Each child As XmlNode In doc.DocumentElement.ChildNodes
                    If String.Equals(child.LocalName, childName, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(child.LocalName, childName & "Field", StringComparison.OrdinalIgnoreCase) Then Return child.InnerText
                Next
            End If
        Next
        Return Nothing
    End Function
End Class
