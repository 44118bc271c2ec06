Imports System.Xml.Serialization

''' <summary>
'''This class submits a Tab Charge to the web service
'''</summary>
''' <remarks></remarks>
Public Class SubmitTabCharge
       Private Const USER_NAME As String = "Your Account"
       Private Const PASSWORD As String = "Your Password"
   
       ''' <summary>
       ''' SubmitTabCharge 
       ''' </summary>
       ''' <remarks></remarks>
       Public Shared Sub Main()
           ' Submits in pull mode, so replies are held under the retrieval code that
           ' PullResponses then uses to collect them.
           Submit(True)
           PullResponses()
       End Sub

       ''' <summary>
       ''' SubmitTabCharge 
       ''' </summary>
       ''' <remarks></remarks>
    Public Shared Sub Submit(ByVal ablnPullResponses As Boolean)
           ' The endpoint name must match a client endpoint in the configuration file. Each
           ' method builds its own client.
           Dim objService As New TabChargeService.TabChargeService_3_3Client("TabChargeService_3_3_cu")
           Try

           objService.ClientCredentials.UserName.UserName = USER_NAME
           objService.ClientCredentials.UserName.Password = PASSWORD

           ' Only one of these is filled, depending on the mode. The other is passed to the
           ' service as Nothing.
           Dim objPullRequest As TabChargeService.HoldResponse = Nothing
           Dim objResponseTo As TabChargeService.ResponseTo = Nothing

           If ablnPullResponses Then
               objPullRequest = New TabChargeService.HoldResponse
               ' This must equal the RetrievalCode in PullResponses, or the held replies are not
               ' found there.
               objPullRequest.RetrievalCode = "MyResponses"
           Else
               objResponseTo = New TabChargeService.ResponseTo
               objResponseTo.Address = "https://myreceiverservice.ext"
           End If

           Dim objDocument As New TabChargeService.TabChargeDocument

           objDocument.messageProducedDateTime = Now

           objDocument.EFileID = New TabChargeService.EFileIDType
           objDocument.EFileID.ID = "123456"

           '*** SchemaVersion should remain the same unless a new one becomes available, then we should NOT upgrade until we are instructed to do so.
           objDocument.schemaVersion = "3:3"

           '*** Submitting Agency ORI (MN002015J)
           objDocument.SubmittingAgencyORI = New TabChargeService.SubmittingAgencyORIType
           objDocument.SubmittingAgencyORI.ID = "MN002015J"

           '*** Filing
           objDocument.Filing = New TabChargeService.TabChargeDocumentFiling

           '*** Setup the CourtJurisdictionORI (MN003015J)
           objDocument.Filing.CourtJurisdictionORI = New TabChargeService.CourtJurisdictionORIType
           objDocument.Filing.CourtJurisdictionORI.ID = "MN003015J"

           '*** Setup the ProsecutingAgencyORI (MN003013A)
           objDocument.Filing.ProsecutingAgencyORI = New TabChargeService.ProsecutingAgencyORIType
           objDocument.Filing.ProsecutingAgencyORI.ID = "MN003013A"

           '*** Defendant
           objDocument.Defendant = New TabChargeService.DefendantType

           '*** Name
           objDocument.Defendant.PartyName = New TabChargeService.PartyNameType
           Dim objPersonName As New TabChargeService.PersonNameType
           objPersonName.PersonGivenName = "Spongebob"
           objPersonName.PersonSurName = "Squarepants"
           objDocument.Defendant.PartyName.Item = objPersonName

           '*** DOB
           ReDim objDocument.Defendant.PersonBirthDate(0)
           ' ReDim (0) makes a one-element array, so index 0 is the only valid slot.
           objDocument.Defendant.PersonBirthDate(0) = #9/9/1985#

           '*** Charges
           ReDim Preserve objDocument.Charge(0)
           Dim objTabCharge As New TabChargeService.TabChargeChargeType
           objDocument.Charge(0) = objTabCharge
           objTabCharge.ChargeSequenceID = New TabChargeService.ChargeSequenceIDType
           objTabCharge.ChargeSequenceID.ID = "1"
           objTabCharge.OffenseID = New TabChargeService.OffenseIDType
           objTabCharge.OffenseID.ID = "2687"
           objTabCharge.SeverityLevelText = New TabChargeService.OffenseSeverityLevelTypeCodeTextType
           objTabCharge.SeverityLevelText.Value = "Misdemeanor"
           ' The offense date is one day before submission. For example, a submission at 10:00 on
           ' the 5th gives 10:00 on the 4th.
           objTabCharge.OffenseDate = DateAdd(DateInterval.Day, -1, Now)
           ' The time is sent as text, separate from OffenseDate, in 24-hour hh:mm form.
           objTabCharge.OffenseTime = "07:30"
           objTabCharge.CommunityOfOffenseText = New TabChargeService.CommunityOfOffenseCodeTextType
           objTabCharge.CommunityOfOffenseText.Value = "Audubon"

           '*** Charge Report
           objTabCharge.Report = New TabChargeService.TabChargeChargeTypeReport
           '*** Reporting Agency Control Number (8 chars)
           objTabCharge.Report.ReportingAgencyControlNumber = New TabChargeService.ControlNumberInType
           objTabCharge.Report.ReportingAgencyControlNumber.ID = "12345678"
           objTabCharge.Report.ReportingAgencyORI = New TabChargeService.ReportingAgencyORIType
           objTabCharge.Report.ReportingAgencyORI.ID = "MN0030000"

           '*** Pull (true) or Push (false)
           If ablnPullResponses Then
               ' The submit call returns a Boolean, and False is reported as an error. In pull
               ' mode ResponseTo is Nothing. In push mode HoldResponse is Nothing.
               If Not objService.SubmitTabChargeDocument(objPullRequest, Nothing, objDocument) Then
                   MsgBox("Error during submission (pull)")
               Else
                   MsgBox("Message submitted (pull)")
               End If
           Else
               If Not objService.SubmitTabChargeDocument(Nothing, objResponseTo, objDocument) Then
                   MsgBox("Error during submission (push)")
               Else
                   MsgBox("Message submitted (push)")
               End If
           End If
           Finally
               CloseService(objService)
           End Try
       End Sub

       ''' <summary>
       ''' PullResponses
       ''' </summary>
       ''' <remarks></remarks>
       Public Shared Sub PullResponses()
           '*** Loop condition
           Dim mintNumMessagesToPull As Integer = 1

           '*** Response variables
           Dim objTrackingID As TabChargeService.EFileIDType = Nothing
           Dim objMessageReply As TabChargeService.PullReplyXml = Nothing

           '*** Soap envelope node (optional)
           Dim objMessageXmlNode As System.Xml.XmlElement

           '*** Find out what Agency was picked up for the message if we need to process many messages by multiple agencies.
           Dim objSubmittingAgencyORI As TabChargeService.SubmittingAgencyORIType = Nothing

           Dim objService As New TabChargeService.TabChargeService_3_3Client("TabChargeService_3_3_cu")
           Try

           objService.ClientCredentials.UserName.UserName = USER_NAME
           objService.ClientCredentials.UserName.Password = PASSWORD

           '*** Declare being a pull request
           Dim objPullRequest As New TabChargeService.PullRequestXml
           objPullRequest.RetrievalCode = "MyResponses"

           ' The counter starts at 1, so at least one pull always happens. The loop ends when the
           ' service reports no remaining messages.
           Do While mintNumMessagesToPull > 0
               ' The reply is returned through objMessageReply. If it is still Nothing after the
               ' call, the next line throws NullReferenceException.
               objTrackingID = objService.PullHeldTabChargeDocumentResponse(objPullRequest, objSubmittingAgencyORI, objMessageReply)

               '*** Save # remaining to be pulled
               mintNumMessagesToPull = objMessageReply.RemainingMessagesCount

               '*** Get the number of messages pulled so far
               Dim intCountMessagesPulled As Integer = objMessageReply.MessagePulledCount
               ' When a message has been pulled 8 or more times, Err.Raise ends the whole loop.
               ' The message is not released, and the error goes to the caller.
               If intCountMessagesPulled >= 8 Then
                   Err.Raise(-1, , "Message pulled 8 tiems")
               End If

               '--------------------------------------------------------------------------
               If objMessageReply.MessageXml IsNot Nothing Then
                   '*** Soap envelope Node (extract the data here or use the ExtractMessageFromSoap helper function)
                   objMessageXmlNode = objMessageReply.MessageXml

                   '*** IMPORTANT: Call ReleaseResponse if response processed successfully
                   ReleaseResponse(objMessageReply)
               End If
               '-------------------------------------------------------------------------- 
           Loop
           Finally
               CloseService(objService)
           End Try
       End Sub

        ''' <summary>
        ''' ReleaseResponse
        ''' </summary>
        ''' <param name="aobjPullReply"></param>
        ''' <remarks></remarks>
       Public Shared Sub ReleaseResponse(ByVal aobjPullReply As TabChargeService.PullReplyXml)
           ' This is a separate client with the same endpoint and credentials as the pull loop.
           Dim objService As New TabChargeService.TabChargeService_3_3Client("TabChargeService_3_3_cu")
           Try

           objService.ClientCredentials.UserName.UserName = USER_NAME
           objService.ClientCredentials.UserName.Password = PASSWORD

           Dim objReleaseRequest As New TabChargeService.ReleaseRequestXml

           '*** The primary key returned from the pulled message
           objReleaseRequest.MessageID = aobjPullReply.MessageID

           '*** These should be the date/time and tracking ID returned by the response
           objReleaseRequest.MessageProducedDateTime = Now
           ' XmlSerializer writes the optional date only when this flag is True. Without it,
           ' MessageProducedDateTime is left out of the request.
           objReleaseRequest.MessageProducedDateTimeSpecified = True

           '*** Release the response message
           Dim objSuccess As TabChargeService.ReleaseReplyXml = objService.ReleaseHeldTabChargeDocumentResponse(objReleaseRequest)
           Finally
               CloseService(objService)
           End Try
       End Sub

       Private Shared Sub CloseService(ByVal aobjService As ICommunicationObject)
           If aobjService.State = CommunicationState.Faulted Then
               aobjService.Abort()
           Else
               aobjService.Close()
           End If
       End Sub
End Class
