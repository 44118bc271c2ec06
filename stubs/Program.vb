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
        Return hosts
    End Function

    Private Function Open(ByVal service As Type, ByVal contract As Type, ByVal address As String) As ServiceHost
        Dim host As New ServiceHost(service)
        host.AddServiceEndpoint(contract, New BasicHttpBinding(), address)
        ' Served on pool threads, not through the synchronization context of the thread that opens it.
        host.Description.Behaviors.Find(Of ServiceBehaviorAttribute)().UseSynchronizationContext = False
        host.Open()
        Return host
    End Function

    Public Sub Log(ByVal line As String)
        Console.WriteLine(Now.ToString("HH:mm:ss") & " " & line)
    End Sub
End Module
