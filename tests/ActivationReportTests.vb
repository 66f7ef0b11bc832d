Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Threading
Imports System.Web.Services.Protocols
Imports CommandLineUpdater.lansaLorWebServices
Imports Xunit

''' <summary>
''' Each end-to-end test starts its own ActivationServiceStandIn and runs the built program as a
''' separate process against it. It then compares the line the service prints with one built by Line
''' and Report. The last two tests call the Activation proxy in-process instead.
''' </summary>
Public Class ActivationReportTests

    ''' <summary>
    ''' Line pairs Fields(i) with values(i), and the service prints child elements in the order they
    ''' arrive. This order must therefore match the order in which the fifteen parameters are sent,
    ''' indexes 0 to 14.
    ''' </summary>
    Private Shared ReadOnly Fields() As String = {"CompanyName", "Name", "PhoneNumber", "EmailAddress", "Country", "PCName", "InstalledDate", "SuccessInstalledDate",
        "UninstalledDate", "ExtendDate", "LatestUsageDate", "IdentificationID", "Proser", "InstallType", "ArgumentStatus"}

    Private Shared ReadOnly Bin As String = AppDomain.CurrentDomain.BaseDirectory

    ' Runs a copy of the program, as its own process, against the service at url, with this test's
    ' wmi.txt beside it and, where mapHosts, stubs/hosts over /etc/hosts so that the ping answers.
    Private Shared Function RunProgram(ByVal url As String, ByVal mapHosts As Boolean, ByVal arguments As String) As (ExitCode As Integer, Output As String)
        ' A fresh random folder per run keeps each run's wmi.txt and config apart from other tests
        ' running at the same time.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        For Each name As String In {"CommandLineUpdater.exe", "Wmi.dll"}
            File.Copy(Path.Combine(Bin, name), Path.Combine(folder, name))
        Next
        ' Report expects IdentificationID to be 0000AAAA11112222-DEADBEEF, which is the
        ' ProcessorId and the VolumeSerialNumber written here joined by a hyphen. Change these two
        ' values and that expectation together.
        File.WriteAllText(Path.Combine(folder, "wmi.txt"), "Win32_Processor.DeviceID=""CPU0"" ProcessorId=0000AAAA11112222" & vbLf &
                                                          "Win32_LogicalDisk.DeviceId=""C:"" VolumeSerialNumber=DEADBEEF" & vbLf)
        ' Every <value>…</value> in the copied config is replaced by url, so every such setting
        ' points at this test's service rather than the one in Bin.
        File.WriteAllText(Path.Combine(folder, "CommandLineUpdater.exe.config"),
                          Regex.Replace(File.ReadAllText(Path.Combine(Bin, "CommandLineUpdater.exe.config")), "<value>[^<]*</value>", "<value>" & url & "</value>"))
        Dim command As String = Path.Combine(folder, "CommandLineUpdater.exe") & " " & arguments
        ' unshare -m gives the child its own mount namespace, so the bind mount of Bin/hosts over
        ' /etc/hosts is seen only by this run. Inside sh -c, $0 is the hosts path and $@ is the
        ' program path and its arguments.
        Dim start As ProcessStartInfo = If(mapHosts,
            New ProcessStartInfo("unshare", "-m sh -c ""mount --bind $0 /etc/hosts && exec mono $@"" " & Path.Combine(Bin, "hosts") & " " & command),
            New ProcessStartInfo("mono", command))
        start.UseShellExecute = False
        ' In a Turkish culture, where "I".ToLower() is a dotless "ı", so that an upper-case "/I=" tests
        ' that the prefix match ignores case there too.
        start.EnvironmentVariables("LANG") = "tr_TR.UTF-8"
        start.RedirectStandardOutput = True
        start.RedirectStandardError = True
        Using program As Process = Process.Start(start)
            ' Output is stdout followed by stderr, so the (0, "") assertions require both streams
            ' to be empty.
            Dim output As String = program.StandardOutput.ReadToEnd() & program.StandardError.ReadToEnd()
            program.WaitForExit()
            Directory.Delete(folder, True)
            Return (program.ExitCode, output)
        End Using
    End Function

    ''' <summary>
    ''' Any Nothing in values prints as "Field=" with nothing after it. For example, Line("X", {"a",
    ''' Nothing, …}) begins "X", a tab, "CompanyName=a", a tab, "Name=".
    ''' </summary>
    Private Shared Function Line(ByVal operation As String, ByVal values() As String) As String
        Return operation & vbTab & String.Join(vbTab, Fields.Select(Function(field, i) field & "=" & values(i)))
    End Function

    ' The line the stand-in records for a run of the program with these arguments.
    Private Shared Function ReportOfRun(ByVal arguments As String) As String
        Using service As New ActivationServiceStandIn()
            Assert.Equal((0, ""), RunProgram(service.Url, True, arguments))
            Return service.NextLine()
        End Using
    End Function

    Private Shared Function Report(ByVal installType As String, ByVal argumentStatus As String) As String
        ' Only PCName (5), IdentificationID (11), InstallType (13) and ArgumentStatus (14) are
        ' filled. The other eleven stay Nothing, which the expected line shows as empty values.
        Dim values(14) As String
        values(5) = Environment.MachineName
        values(11) = "0000AAAA11112222-DEADBEEF"
        values(13) = installType
        values(14) = argumentStatus
        Return Line("UpdateInstallOrUninstallStatus", values)
    End Function

    <Fact>
    Public Sub ReportsTheUninstallWithTheMachineNameAndId()
        ' The upper-case /I= must set ArgumentStatus to Uninstall and /t=7 must set InstallType 7.
        Assert.Equal(Report("7", "Uninstall"), ReportOfRun("/I=Uninstall /t=7"))
    End Sub

    ''' <summary>
    ''' With no arguments, the defaults are InstallType 0 and ArgumentStatus Install. In "/t=1 /t=2
    ''' /i=ReInstall", the later /t gives 2.
    ''' </summary>
    <Theory>
    <InlineData("", "0", "Install")>
    <InlineData("/t=1 /t=2 /i=ReInstall", "2", "ReInstall")>
    Public Sub ArgumentsFallBackToDefaultsAndTheLaterOneWins(ByVal arguments As String, ByVal installType As String, ByVal argumentStatus As String)
        Assert.Equal(Report(installType, argumentStatus), ReportOfRun(arguments))
    End Sub

    <Fact>
    Public Sub SendsNothingWhenThePingFails()
        Using service As New ActivationServiceStandIn()
            ' Without the hosts mapping the ping fails. The program must still exit 0, and
            ' NextLine(1000) must get Nothing within one second, showing that no report was sent.
            Assert.Equal(0, RunProgram(service.Url, False, "/i=Install /t=1").ExitCode)
            Assert.Null(service.NextLine(1000))
        End Using
    End Sub

    <Fact>
    Public Sub ExitsQuietlyWhenTheServiceIsDown()
        ' FreePort releases its port, so nothing listens at url, and the program must still exit 0
        ' without output.
        Dim url As String = "http://localhost:" & ActivationServiceStandIn.FreePort() & "/Activation/Activation.asmx"
        Assert.Equal((0, ""), RunProgram(url, True, "/i=Install /t=1"))
    End Sub

    <Fact>
    Public Sub StatusReportCompletesWithItsUserState()
        Using service As New ActivationServiceStandIn(), client As New Activation With {.Url = service.Url}, done As New ManualResetEventSlim()
            Dim completed As AsyncCompletedEventArgs = Nothing
            AddHandler client.UpdateUsageStatusCompleted, Sub(sender, e)
                                                              completed = e
                                                              done.Set()
                                                          End Sub
            ' Each value is the lower-cased field name, so the printed pairs read like
            ' CompanyName=companyname and any misplaced parameter shows up.
            Dim v() As String = Fields.Select(Function(field) field.ToLower()).ToArray()
            Dim state As New Object()
            client.UpdateUsageStatusAsync(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12), v(13), v(14), state)
            Assert.True(done.Wait(20000))
            Assert.Null(completed.Error)
            Assert.False(completed.Cancelled)
            Assert.Same(state, completed.UserState)
            Assert.Equal(Line("UpdateUsageStatus", v), service.NextLine())
        End Using
    End Sub

    <Fact>
    Public Sub LicensingCallIsRefusedBlockingAndAsynchronously()
        Using service As New ActivationServiceStandIn(), client As New Activation With {.Url = service.Url}, done As New ManualResetEventSlim()
            ' A blocking call raises the fault directly as a SoapException, and the service prints
            ' the request with "refused" appended.
            Dim fault As SoapException = Assert.ThrowsAny(Of SoapException)(Function() client.GetCustomerRecord("42"))
            Assert.Contains("GetCustomerRecord refused by the stand-in licence server", fault.Message)
            Assert.Equal("GetCustomerRecord" & vbTab & "LicenseID=42" & vbTab & "refused", service.NextLine())
            Dim completed As GetCustomerRecordCompletedEventArgs = Nothing
            AddHandler client.GetCustomerRecordCompleted, Sub(sender, e)
                                                              completed = e
                                                              done.Set()
                                                          End Sub
            ' The same operation made asynchronously delivers its fault in Error instead of
            ' throwing.
            client.GetCustomerRecordAsync("42")
            Assert.True(done.Wait(20000))
            Assert.IsAssignableFrom(Of SoapException)(completed.Error)
            Assert.Throws(Of TargetInvocationException)(Function() completed.Result)
        End Using
    End Sub

End Class
