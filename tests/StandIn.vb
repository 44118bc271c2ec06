Imports System.IO
Imports System.ServiceModel
Imports System.Windows.Forms

' Starts the court stand-in (stubs/) in the test process, on the address the tests' App.config names.
Public Class StandInFixture
    Implements IDisposable

    Private ReadOnly hosts As List(Of ServiceHost) = CourtStandIn.Program.Start(CourtStandIn.Program.DefaultBaseAddress)

    Public Sub New()
        ' Under Mono the context a MsgBox installs stays on the test thread after it closes, and a
        ' WCF call made there may wait for a reply posted to a message loop that no longer runs.
        WindowsFormsSynchronizationContext.AutoInstall = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each host As ServiceHost In hosts
            host.Close()
        Next
    End Sub
End Class

<CollectionDefinition("Court stand-in")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class

' While it lives, closes each MsgBox window the program opens on this thread (keeping its text in
' Messages) and keeps what the in-process stand-in prints in Log.
Public Class ProgramRun
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly output As New StringWriter()
    Private ReadOnly console As TextWriter = System.Console.Out
    Private WithEvents timer As New Timer With {.Interval = 100, .Enabled = True}

    Public Sub New()
        System.Console.SetOut(TextWriter.Synchronized(output))
    End Sub

    Public ReadOnly Property Log As String
        Get
            Return output.ToString()
        End Get
    End Property

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim field = form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Messages.Add(If(field Is Nothing, form.Text, CStr(field.GetValue(form))))
            form.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
        System.Console.SetOut(console)
    End Sub
End Class
