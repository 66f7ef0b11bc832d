' Reports an install or uninstall event once to a remote activation web service. It reads the
' event tag and an id from the arguments and checks connectivity with up to three pings. Only when
' a ping succeeds does it build a machine identifier from the processor ID and the C: volume
' serial number. That identifier is sent with the tag, the id and the machine name; the other
' fields go as empty strings. Exceptions in both stages are swallowed before the process ends.
Imports System.Management
Imports System.Net.NetworkInformation

Module Main
    Sub Main()
        Dim TagParameter As String = "/i="
        Dim SideIdParameter As String = "/t="
        Dim Ping As Boolean

        ' These defaults apply when an argument is missing. Only the prefix match ignores case, so
        ' "/I=Uninstall" yields "Uninstall" with its casing kept.
        Dim Tag As String = "Install", Side_Id As String = "0"

        For Each commandLine As String In My.Application.CommandLineArgs
            If commandLine.ToLowerInvariant.StartsWith(TagParameter) Then
                Tag = commandLine.Remove(0, TagParameter.Length)
            ElseIf commandLine.ToLowerInvariant.StartsWith(SideIdParameter) Then
                Side_Id = commandLine.Remove(0, SideIdParameter.Length)
            End If
        Next commandLine

        Ping = False
        Try
            Dim attempt As Integer = 0
            ' A failed reply and a PingException each count as one attempt, so at most three pings
            ' are sent. Any other exception exits through the outer Catch with Ping still False.
            While attempt < 3
                Try
                    If My.Computer.Network.Ping("www.google.com") Then
                        Ping = True
                        Exit While
                    Else
                        attempt += 1
                        Ping = False
                    End If
                Catch pingex As PingException
                    attempt += 1
                    Ping = False
                End Try
            End While
        Catch ex As Exception

        End Try

        Try
            If Ping Then
                Dim ID As String = GetIdentificationId()
                Dim MachineName As String = My.Computer.Name
                Dim MacAddress As String = ""
                Dim OS As String = ""
                Dim OS_Language As String = ""
                Dim OS_Version As String = ""
                Dim Memory_Size As String = ""
                Dim Disk_Size As String = ""
                Dim Available_Disk_Size As String = ""
                Dim Processor As String = ""
                Dim Universal_Time As String = ""
                Dim Local_Time As String = ""
                Dim Info As String = ""
                Dim ws As New lansaLorWebServices.Activation
                ws.UpdateInstallOrUninstallStatus(MacAddress, Universal_Time, Local_Time, OS_Language, OS_Version, MachineName, Info, Disk_Size, Available_Disk_Size, Memory_Size, Processor, ID, OS, Side_Id, Tag)
                ws.Dispose()
            End If
        Catch ex As Exception

        End Try

        End

    End Sub

    Private Function GetIdentificationId() As String

        ' Joins the two values with a hyphen. A failed lookup contributes an empty string, so the
        ' result could be "-" plus the serial.
        Return GetMachineInfo("Processor ID") & "-" & GetMachineInfo("Hard Drive")

    End Function

    Public Function GetMachineInfo(ByVal type As String) As String

        Try
            Dim MachineInfo As String = ""

            If type = "Hard Drive" Then
                'Hard disk serial number - C: Drive
                Dim disk As ManagementObject = New ManagementObject("Win32_LogicalDisk.DeviceId=""C:""")
                disk.Get()
                MachineInfo = disk("VolumeSerialNumber").ToString()
            ElseIf type = "Processor ID" Then
                Dim cpu As ManagementClass = New ManagementClass("Win32_Processor")
                Dim moc As ManagementObjectCollection = cpu.GetInstances()

                ' Only the first processor instance returned is read.
                For Each mo As ManagementObject In moc
                    If MachineInfo = String.Empty Then
                        MachineInfo = mo.Properties("ProcessorId").Value.ToString()
                        Exit For
                    End If
                Next
            End If

            Return MachineInfo

        Catch ex As Exception
            ' The error is shown to the user, and the empty result still lets the report be sent.
            MsgBox(ex.Message)
            Return ""
        End Try

    End Function


End Module
