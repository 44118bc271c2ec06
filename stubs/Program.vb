' Court stand-in: a small program that stands in for the court's web services, which can't be had
' here. It hosts the services on this machine with basicHttpBinding, each implemented against the
' project's own service contract, and prints one line per operation it serves.
Imports System.ServiceModel

Public Module Program
    Public Const DefaultBaseAddress As String = "http://localhost:8731"

    Public Sub Main(ByVal args As String())
        Dim baseAddress As String = If(args.Length > 0, args(0), DefaultBaseAddress)
        Start(baseAddress)
        Log("court stand-in listening on " & baseAddress & " (Ctrl+C stops it)")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Opens one host per service under baseAddress and hands them back.</summary>
    Public Function Start(ByVal baseAddress As String) As List(Of ServiceHost)
        Dim hosts As New List(Of ServiceHost)
        hosts.Add(Open(GetType(TabChargeStandIn), GetType(TabChargeService.ITabChargeService_3_3), baseAddress & "/TabChargeService_3_3"))
        hosts.Add(Open(GetType(CaseGetStandIn), GetType(CaseGetService.ICaseGetService_3_6), baseAddress & "/CaseGetService_3_6"))
        hosts.Add(Open(GetType(CaseDocumentStandIn), GetType(CaseDocumentService.ICaseDocumentService_3_2), baseAddress & "/CaseDocumentService_3_2"))
        hosts.Add(Open(GetType(CitationStandIn), GetType(CitationService.ICitationService_3_5), baseAddress & "/CitationService_3_5"))
        hosts.Add(Open(GetType(CriminalComplaintStandIn), GetType(CriminalComplaintService.ICriminalComplaintService_3_3), baseAddress & "/CriminalComplaintService_3_3"))
        Return hosts
    End Function

    Private Function Open(ByVal service As Type, ByVal contract As Type, ByVal address As String) As ServiceHost
        Dim host As New ServiceHost(service)
        host.AddServiceEndpoint(contract, New BasicHttpBinding(), address).Behaviors.Add(New ClosingConnections())
        host.Open()
        Return host
    End Function

    ''' <summary>
    ''' Asks each client to close its connection after the reply. Mono's HTTP client, reusing a
    ''' kept-alive connection from a thread that a MsgBox left with a WinForms synchronization
    ''' context, can wait a minute for a reply it has already received.
    ''' </summary>
    Private Class ClosingConnections
        Implements Description.IEndpointBehavior, Dispatcher.IDispatchMessageInspector
        Public Sub ApplyDispatchBehavior(ByVal endpoint As Description.ServiceEndpoint, ByVal endpointDispatcher As Dispatcher.EndpointDispatcher) Implements Description.IEndpointBehavior.ApplyDispatchBehavior
            endpointDispatcher.DispatchRuntime.MessageInspectors.Add(Me)
        End Sub
        Public Sub AddBindingParameters(ByVal endpoint As Description.ServiceEndpoint, ByVal bindingParameters As Channels.BindingParameterCollection) Implements Description.IEndpointBehavior.AddBindingParameters
        End Sub
        Public Sub ApplyClientBehavior(ByVal endpoint As Description.ServiceEndpoint, ByVal clientRuntime As Dispatcher.ClientRuntime) Implements Description.IEndpointBehavior.ApplyClientBehavior
        End Sub
        Public Sub Validate(ByVal endpoint As Description.ServiceEndpoint) Implements Description.IEndpointBehavior.Validate
        End Sub
        Public Function AfterReceiveRequest(ByRef request As Channels.Message, ByVal channel As IClientChannel, ByVal instanceContext As InstanceContext) As Object Implements Dispatcher.IDispatchMessageInspector.AfterReceiveRequest
            Return Nothing
        End Function
        Public Sub BeforeSendReply(ByRef reply As Channels.Message, ByVal correlationState As Object) Implements Dispatcher.IDispatchMessageInspector.BeforeSendReply
            Dim http As New Channels.HttpResponseMessageProperty()
            http.Headers("Connection") = "close"
            reply.Properties(Channels.HttpResponseMessageProperty.Name) = http
        End Sub
    End Class

    Public Sub Log(ByVal line As String)
        Console.WriteLine(Now.ToString("HH:mm:ss") & " " & line)
    End Sub
End Module
