Imports System.Collections.Concurrent
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

' Runs stubs/ActivationService on a free port for one test and collects the lines it prints.
Public Class ActivationServiceStandIn
    Implements IDisposable

    Private ReadOnly service As Process

    ''' <summary>
    ''' The OutputDataReceived handler fills this from the reading thread, and NextLine drains it,
    ''' so a test can wait for a line with a timeout.
    ''' </summary>
    Private ReadOnly lines As New BlockingCollection(Of String)

    Public ReadOnly Url As String

    Public Sub New()
        Dim port As Integer = FreePort()
        Url = "http://localhost:" & port & "/Activation/Activation.asmx"
        service = Process.Start(New ProcessStartInfo("mono", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ActivationService.exe") & " " & port) With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler service.OutputDataReceived, Sub(sender, e) If e.Data IsNot Nothing Then lines.Add(e.Data)
        service.BeginOutputReadLine()
        ' This waits up to 20 seconds for the first line, which the service prints only after its
        ' listener has started.
        If NextLine() <> "listening on " & Url Then Throw New InvalidOperationException("the stand-in did not start")
    End Sub

    ' The next line the stand-in prints, or Nothing when none comes within the time.
    Public Function NextLine(Optional ByVal milliseconds As Integer = 20000) As String
        Dim line As String = Nothing
        lines.TryTake(line, milliseconds)
        Return line
    End Function

    Public Shared Function FreePort() As Integer
        ' Port 0 lets the system pick an unused port. The probe is stopped at once so the service
        ' can bind that port, or so nothing does in ExitsQuietlyWhenTheServiceIsDown.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The service loops forever, so Kill is what ends it.
        service.Kill()
        service.Dispose()
    End Sub

End Class
