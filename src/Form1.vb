' Builds a one-window support dashboard for the local machine. At load it fills labels with
' machine facts read from the registry, the environment and DNS, then starts a CPU counter and
' three one-second timers that keep the status-strip labels current. Most other handlers launch
' system tools through Process.Start. Some of them are elevated with the runas verb, and others
' are wrapped in cmd /k or powershell -NoExit so their output stays on screen. Nearly every action
' sits in a Try block and reports failure as label text or a message box. The mail handler reads
' back the user and computer labels written at load.
Imports System.Net
Imports System.Security.Principal
Imports Microsoft.Win32
Imports System.Management

Public Class Form1

    ''' <summary>
    ''' Samples processor time summed over all cores. This is a rate counter, so it needs two
    ''' samples, and its first NextValue returns 0. CpuTimer_Load spends that first call before the
    ''' timer reads from the counter.
    ''' </summary>
    Private cpuCounter As New PerformanceCounter("Processor", "% Processor Time", "_Total")
    Private startzeit As DateTime

    ''' <summary>
    ''' Fills the info labels one source at a time, each in its own Try, so one failing source does
    ''' not stop the rest.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' TeamViewer Dienst
        Try
            ' OpenSubKey returns Nothing for a missing key instead of throwing, and the Else
            ' branch turns that into "-".
            Dim registryKey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\TeamViewer")
            If registryKey IsNot Nothing Then
                ' GetValue returns Nothing when the value name is absent, so a missing key and a
                ' missing value both end as "-".
                Dim value As Object = registryKey.GetValue("ClientID")
                If value IsNot Nothing Then
                    Label1.Text = value.ToString()
                Else
                    Label1.Text = "-"
                End If
                registryKey.Close()
            Else
                Label1.Text = "-"
            End If
        Catch ex As Exception
            ' Errors such as denied registry access land here, and the label shows the exception
            ' message instead of the value.
            Label1.Text = "Fehler: " & ex.Message
        End Try

        ' Computername
        Try
            Label2.Text = System.Environment.MachineName
        Catch ex As Exception
            ' In this block and the next environment reads, a failure shows "-" directly followed
            ' by the exception text, with no separator.
            Label2.Text = "-" & ex.Message
        End Try

        ' Domain
        Try
            Label15.Text = System.Environment.UserDomainName
        Catch ex As Exception
            Label15.Text = "-" & ex.Message
        End Try

        ' IP-Adresse
        Try
            ' Resolves this host's own name and keeps the first IPv4 address. IPv6 entries are
            ' skipped, and if no IPv4 address comes back the label keeps its designer text.
            For Each addr As System.Net.IPAddress In System.Net.Dns.GetHostAddresses(System.Net.Dns.GetHostName())
                If addr.AddressFamily = Sockets.AddressFamily.InterNetwork Then
                    Label10.Text = addr.ToString()
                    Exit For
                End If
            Next
        Catch ex As Exception
            Label10.Text = "-" & ex.Message
        End Try

        ' Benutzername
        Try
            Label12.Text = System.Environment.UserName
        Catch ex As Exception
            Label12.Text = "-" & ex.Message
        End Try

        ' Windows Version of OS
        Try
            ' Kept as the fallback for when the registry gives no product name. It may report a
            ' compatibility version instead of the real build, depending on the application
            ' manifest.
            Dim osVersion = System.Environment.OSVersion.Version

            ' Get Windows 11 or 10 (Version) and the current build number from the registry
            Dim osVersionString As String = ""
            Dim regKey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion")
            If regKey IsNot Nothing Then
                ' Both reads return Object and can be Nothing. Only productName is checked, and
                ' the build test runs only when a product name exists.
                Dim productName = regKey.GetValue("ProductName")
                Dim buildLabEx = regKey.GetValue("BuildLabEx")
                If productName IsNot Nothing Then
                    ' Val reads the leading number of BuildLabEx. A value starting 22621 turns
                    ' "Windows 10 Pro" into "Windows 11 Pro", while one starting 19045 leaves it
                    ' as is. Replace changes nothing if the text lacks "Windows 10".
                    osVersionString = productName.ToString()
                    ' Windows 11 keeps "Windows 10" in ProductName; its builds start at 22000.
                    If Val(buildLabEx) >= 22000 Then osVersionString = osVersionString.Replace("Windows 10", "Windows 11")
                End If
                regKey.Close()
            End If

            ' An empty string means the key or ProductName was missing, so the numeric
            ' Major.Minor.Build.Revision form from OSVersion is shown instead.
            If osVersionString <> "" Then
                Label16.Text = osVersionString
            Else
                Label16.Text = osVersion.ToString()
            End If

        Catch ex As Exception
            Label16.Text = "-" & ex.Message
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' TeamViewer-Button (TeamViewer ID)
        Try
            ' Launches from a fixed install path. If the program is not there, Process.Start
            ' throws and the message box shows the reason.
            Process.Start("C:\Program Files\TeamViewer\TeamViewer.exe")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Starten des TeamViewer: " & ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Task-Manager-Button
        Try
            Process.Start("taskmgr")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Starten des Task-Managers: " & ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        ' Systemsteuerung-Button
        Try
            Process.Start("control")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Starten der Systemsteuerung: " & ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Remote Desktop Verbindung
        Try
            Process.Start("mstsc")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Starten der Remote Desktop Verbindung: " & ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Neustarten-Button
        Try
            ' /r restarts and /t 0 sets a zero-second delay, so the restart begins at once with no
            ' confirmation from this program.
            Process.Start("shutdown.exe", "/r /t 0")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Neustarten des PCs: " & ex.Message)
        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)
        ' Druckerverwaltungs-Button
        Try
            Process.Start("printmanagement.msc")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Öffnen der Druckerverwaltung: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Application.Exit closes every form on the message loop, so any open Hardwareuebersicht or
    ''' Info window closes as well.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Beenden-Menüpunkt
        Application.Exit()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Versendet eine Supportanfrage per E-Mail, inkl. Computername und Benutzer
        Try
            ' The subject is built from the user and computer labels filled at load, so whatever
            ' they hold goes into the mail, including an error text. The shell hands the mailto
            ' URI to the default mail handler.
            Process.Start("mailto:support@helpdesk.example?subject=Supportanfrage: " & Label12.Text & " - " & Label2.Text & "&body=Um Ihnen schnell weiterhelfen zu können, bitten wir Sie, Ihre Supportanfrage so genau wie möglich zu beschreiben...")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Öffnen des Mailprogramms: " & ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Process.Start("https://www.helpdesk.example/kontakt/")
        Catch ex As Exception
            MessageBox.Show("Die Webseite konnte nicht geöffnet werden: " & ex.Message)
        End Try
    End Sub


    Private Sub NetzwerkverbindungenToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles NetzwerkverbindungenToolStripMenuItem.Click
        Try
            ' explorer.exe given a shell: namespace path opens that shell folder directly instead
            ' of a plain file window.
            Dim psi As New ProcessStartInfo() With {
                .FileName = "explorer.exe",
                .Arguments = "shell:::{7007ACC7-3202-11D1-AAD2-00805FC1270E}",
                .UseShellExecute = True
            }
            Process.Start(psi)
        Catch ex As Exception
            MessageBox.Show("Die Netzwerkverbindungen konnten nicht geöffnet werden: " & ex.Message)
        End Try

    End Sub

    Private Sub DruckerverwaltungToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles DruckerverwaltungToolStripMenuItem.Click
        ' Druckerverwaltungs-Menüpunkt
        Try
            ' A .msc file is not an executable. It opens in the management console only through
            ' its shell file association.
            Process.Start("printmanagement.msc")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Öffnen der Druckerverwaltung: " & ex.Message)
        End Try
    End Sub

    Private Sub SystemsteuerungToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles SystemsteuerungToolStripMenuItem.Click
        ' Systemsteuerung-Menüpunkt
        Try
            Process.Start("control")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Starten der Systemsteuerung: " & ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click_1(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        ' MSCONFIG-Menüpunkt
        Try
            Process.Start("msconfig")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Starten des MSCONFIG: " & ex.Message)
        End Try
    End Sub

    Private Sub WindowsExplorerToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles WindowsExplorerToolStripMenuItem.Click
        ' Windows Explorer-Menüpunkt
        Try
            Process.Start("explorer")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Starten des Windows Explorer: " & ex.Message)
        End Try
    End Sub

    Private Sub CMDToolStripMenuItem_Click_1(sender As Object, e As EventArgs)
        ' cmd-Menüpunkt
        Try
            Process.Start("CMD")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Starten des CMD: " & ex.Message)
        End Try
    End Sub

    Private Sub PowerShellToolStripMenuItem_Click_1(sender As Object, e As EventArgs)
        ' PowerShell-Menüpunkt
    End Sub

    Private Sub ComputerverwaltungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ComputerverwaltungToolStripMenuItem.Click
        Try
            ' UseShellExecute = True lets the shell open the snap-in file through its association.
            ' Without it, the file would be started as if it were a program and fail.
            Dim psi As New ProcessStartInfo() With {
                .FileName = "compmgmt.msc",
                .UseShellExecute = True
            }
            Process.Start(psi)
        Catch ex As Exception
            MessageBox.Show("Die Computerverwaltung konnte nicht geöffnet werden: " & ex.Message)
        End Try
    End Sub

    Private Sub RegToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RegToolStripMenuItem.Click
        Try
            ' regedit.exe starten
            Dim psi As New ProcessStartInfo() With {
                .FileName = "regedit.exe",
                .UseShellExecute = True
            }
            Process.Start(psi)
        Catch ex As Exception
            MessageBox.Show("Der Registrierungs-Editor konnte nicht geöffnet werden: " & ex.Message)
        End Try
    End Sub

    Private Sub RemoteDesktopToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        Hardwareuebersicht.Show()
    End Sub

    Private Sub CpuTimer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Spends the counter's first sample, which is 0. That way the first tick, one second
        ' later, shows a real average over that second.
        cpuCounter.NextValue()
        Timer1.Interval = 1000
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            ' NextValue gives the average since the previous call. The "0.0" format keeps one
            ' decimal, so 12.345 shows as "12.3 %", using the decimal separator of the current
            ' culture.
            Dim cpuUsage As Single = cpuCounter.NextValue()
            ToolStripLabel3.Text = cpuUsage.ToString("0.0") & " %"
        Catch ex As Exception
            ' A failed read shows a fixed text, and the next tick simply tries again.
            ToolStripLabel3.Text = "Fehler"
        End Try
    End Sub

    Private Sub GesamtübersichtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GesamtübersichtToolStripMenuItem.Click
        ' Called on the form's type name, so VB's default instance is used, and repeated clicks
        ' show the same window.
        Hardwareuebersicht.Show()
    End Sub

    Private Sub CMDAdministratorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CMDAdministratorToolStripMenuItem.Click
        Try
            ' The runas verb asks for elevation through the UAC prompt and needs UseShellExecute =
            ' True. If the prompt is declined, Process.Start throws and the Catch reports it.
            Dim psi As New ProcessStartInfo() With {
            .FileName = "cmd.exe",
            .UseShellExecute = True,
            .Verb = "runas"
        }
            Process.Start(psi)
        Catch ex As Exception
            MessageBox.Show("Fehler beim Starten der Eingabeaufforderung als Administrator: " & ex.Message)
        End Try
    End Sub

    Private Sub CMDToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CMDToolStripMenuItem1.Click
        Try
            Process.Start("CMD")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Starten des CMD: " & ex.Message)
        End Try
    End Sub

    Private Sub PowershellToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PowershellToolStripMenuItem1.Click
        Try
            Dim psi As New ProcessStartInfo() With {
                .FileName = "powershell.exe",
                .UseShellExecute = True
            }
            Process.Start(psi)
        Catch ex As Exception
            MessageBox.Show("PowerShell konnte nicht gestartet werden: " & ex.Message)
        End Try
    End Sub

    Private Sub PowershellAdminToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PowershellAdminToolStripMenuItem.Click
        Try
            ' Uses the same elevation pattern as the elevated command prompt entry, so a declined
            ' prompt also ends in the Catch.
            Dim psi As New ProcessStartInfo() With {
            .FileName = "powershell.exe",
            .UseShellExecute = True,
            .Verb = "runas"
        }
            Process.Start(psi)
        Catch ex As Exception
            MessageBox.Show("PowerShell konnte nicht als Administrator gestartet werden: " & ex.Message)
        End Try
    End Sub

    Private Sub GeräteManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GeräteManagerToolStripMenuItem.Click
        Try
            Dim psi As New ProcessStartInfo() With {
                .FileName = "devmgmt.msc",
                .UseShellExecute = True
            }
            Process.Start(psi)
        Catch ex As Exception
            MessageBox.Show("Der Geräte-Manager konnte nicht geöffnet werden: " & ex.Message)
        End Try
    End Sub

    Private Sub ToolStripDropDownButton3_Click(sender As Object, e As EventArgs) Handles ToolStripDropDownButton3.Click
        ' Also uses VB's default form instance, so repeated clicks bring up one shared window.
        Info.Show()
    End Sub

    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            Process.Start("C:\Program Files\RustDesk\RustDesk.exe")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Starten des RustDesk: " & ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        ' Ausschalten-Button
        Try
            ' /s shuts the machine down instead of restarting, again with zero delay.
            Process.Start("shutdown.exe", "/s /t 0")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Herunterfahren des PCs: " & ex.Message)
        End Try
    End Sub

    Private Sub OutlookToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OutlookToolStripMenuItem.Click
        Try
            ' Benutzername aktueller User (z.B. "PC-01\Max" -> "pc-01\max")
            Dim currentUser As String = WindowsIdentity.GetCurrent().Name.ToLower()

            ' WMI: Alle Outlook-Prozesse durchsuchen
            Dim searcher As New ManagementObjectSearcher(
            "SELECT * FROM Win32_Process WHERE Name='OUTLOOK.EXE'")

            ' Set once any match is killed, so the final message can tell success apart from
            ' finding nothing. Several matching processes are all killed in one pass.
            Dim killed As Boolean = False

            For Each outlookProcess As ManagementObject In searcher.Get()
                ' Two slots for GetOwner's output parameters: WMI writes the user name into index
                ' 0 and the domain into index 1.
                Dim ownerArgs As String() = New String(1) {}
                ' If the owner cannot be read, both slots stay Nothing. fullOwner then becomes
                ' just "\", which never equals the current user's name.
                outlookProcess.InvokeMethod("GetOwner", ownerArgs)

                ' Rebuilt as domain, backslash, user to match the WindowsIdentity.Name format.
                ' Both sides are lowercased before the comparison.
                Dim fullOwner As String = ownerArgs(1) & "\" & ownerArgs(0) 'Domäne\Benutzer
                If fullOwner.ToLower() = currentUser Then
                    Dim pid As Integer = Convert.ToInt32(outlookProcess("ProcessId"))
                    ' Kill ends the process without letting it save. If the process exited between
                    ' the query and this call, GetProcessById throws, the loop stops, and the
                    ' Catch shows the error.
                    Process.GetProcessById(pid).Kill()
                    killed = True
                End If
            Next

            If killed Then
                MessageBox.Show("Outlook wurde beendet.")
            Else
                MessageBox.Show("Es wurde keine Outlook-Instanz des aktuellen Benutzers gefunden.")
            End If

        Catch ex As Exception
            MessageBox.Show("Fehler beim Beenden von Outlook: " & ex.Message)
        End Try
    End Sub

    Private Sub ExplorerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExplorerToolStripMenuItem.Click
        Try
            ' UseShellExecute must be False for CreateNoWindow to take effect, so taskkill runs
            ' without a console. /f forces termination, and /im ends every process with that image
            ' name that the caller may stop.
            Dim psi As New ProcessStartInfo() With {
            .FileName = "taskkill",
            .Arguments = "/f /im explorer.exe",
            .UseShellExecute = False,
            .CreateNoWindow = True
        }
            Process.Start(psi)
            ' Shown right after launch, without waiting for taskkill or reading its exit code, so
            ' it appears even if nothing was ended.
            MessageBox.Show("Der Windows Explorer wurde beendet.")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Beenden des Explorers: " & ex.Message)
        End Try
    End Sub

    Private Sub ExplorerToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExplorerToolStripMenuItem1.Click
        ' Starting explorer.exe again brings back the desktop shell after the entry above has
        ' ended it.
        Process.Start("explorer.exe")
    End Sub

    Private Sub OutlookToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OutlookToolStripMenuItem1.Click
        Try
            Process.Start("outlook.exe")
        Catch ex As Exception
            MessageBox.Show("Fehler beim Starten von Outlook: " & ex.Message)
        End Try
    End Sub

    Private Sub UptimeRamDiskTimers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' All three status readings refresh once a second. The status strip shows its first values
        ' one second after load, because the timers do not fire immediately.
        TimerUptime.Interval = 1000
        TimerUptime.Start()
        TimerRAM.Interval = 1000
        TimerRAM.Start()
        TimerCDrive.Interval = 1000
        TimerCDrive.Start()
    End Sub

    Private Sub TimerUptime_Tick(sender As Object, e As EventArgs) Handles TimerUptime.Tick

        ' Stopwatch's timestamp counts the time since boot. Example: 90061 s shows "1d 01:01:01".
        Dim uptime = TimeSpan.FromSeconds(Stopwatch.GetTimestamp() / Stopwatch.Frequency)
        ' Days stays unpadded while ":00" pads the other parts to two digits. The text therefore
        ' keeps a fixed width until the day count reaches two digits.
        ToolStripLabel5.Text = $"{uptime.Days}d {uptime.Hours:00}:{uptime.Minutes:00}:{uptime.Seconds:00}"
    End Sub
    Private Sub TimerRAM_Tick(sender As Object, e As EventArgs) Handles TimerRAM.Tick
        Try
            ' The Using block disposes both the searcher and its result collection on every tick,
            ' so the repeated WMI queries release their objects.
            Using searcher As New ManagementObjectSearcher("SELECT TotalVisibleMemorySize, FreePhysicalMemory FROM Win32_OperatingSystem"), results = searcher.Get()
                For Each mem As ManagementObject In results
                    ' Win32_OperatingSystem reports both values in kilobytes. Convert.ToUInt64
                    ' turns the WMI property value into a number.
                    Dim totalRAM As ULong = Convert.ToUInt64(mem("TotalVisibleMemorySize"))
                    Dim freeRAM As ULong = Convert.ToUInt64(mem("FreePhysicalMemory"))

                    ' In GB umrechnen
                    Dim totalGB As Double = totalRAM / 1024 / 1024
                    ' Two divisions by 1024 go from kilobytes to gigabytes, and VB's "/" yields a
                    ' Double. For example, 16,777,216 KB becomes 16.00.
                    Dim freeGB As Double = freeRAM / 1024 / 1024

                    ' Each returned row overwrites the label, so if several rows came back, the
                    ' last one would be shown.
                    ToolStripLabel6.Text = String.Format("{0:0.00} GB frei von {1:0.00} GB", freeGB, totalGB)
                Next
            End Using
        Catch ex As Exception
            ToolStripLabel6.Text = "RAM: Fehler"
        End Try
    End Sub

    Private Sub ToolStripLabel6_Click(sender As Object, e As EventArgs) Handles ToolStripLabel6.Click

    End Sub

    Private Sub ToolStripLabel1_Click(sender As Object, e As EventArgs) Handles ToolStripLabel1.Click

    End Sub

    Private Sub TimerCDrive_Tick(sender As Object, e As EventArgs) Handles TimerCDrive.Tick
        Try
            ' DriveInfo accepts a bare drive letter as its name.
            Dim drive As New IO.DriveInfo("C")
            ' TotalSize and AvailableFreeSpace throw on a drive that is not ready, so readiness is
            ' checked first. AvailableFreeSpace counts only what the current user may use, which
            ' can be less than the drive's total free space under quotas.
            If drive.IsReady Then
                ' In GB umrechnen
                Dim freeGB As Double = drive.AvailableFreeSpace / 1024 / 1024 / 1024
                ' Three divisions by 1024 convert bytes to gigabytes. For example, 512,110,190,592
                ' bytes gives 476.94.
                Dim totalGB As Double = drive.TotalSize / 1024 / 1024 / 1024

                ToolStripLabel8.Text = String.Format("C: {0:0.00} GB frei von {1:0.00} GB", freeGB, totalGB)
            Else
                ToolStripLabel8.Text = "C: nicht bereit"
            End If
        Catch ex As Exception
            ToolStripLabel8.Text = "Fehler beim Lesen von C:"
        End Try
    End Sub

    Private Sub ToolStripLabel8_Click(sender As Object, e As EventArgs) Handles ToolStripLabel8.Click

    End Sub

    Private Sub Label18_Click(sender As Object, e As EventArgs) Handles Label18.Click

    End Sub

    Private Sub FestplattenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FestplattenToolStripMenuItem.Click
        ' Festplatten-Menüpunkt

        Try
            ' CMD starten und Befehl direkt ausführen, Fenster offen halten mit /k
            Dim psi As New ProcessStartInfo() With {
                .FileName = "cmd.exe",
                .Arguments = "/k wmic logicaldisk get caption,freespace,size,volumename",
                .UseShellExecute = True,
                .CreateNoWindow = False
            }
            ' /k keeps the console open after wmic prints its table, so the user can read it. With
            ' /c the window would close as soon as the command ends.
            Process.Start(psi)
        Catch ex As Exception
            MessageBox.Show("Fehler beim Starten der CMD: " & ex.Message)
        End Try
    End Sub

    Private Sub NetzlaufwerkeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NetzlaufwerkeToolStripMenuItem.Click
        Try
            ' CMD starten und Befehl direkt ausführen, Fenster offen halten mit /k
            Dim psi As New ProcessStartInfo() With {
                .FileName = "cmd.exe",
                .Arguments = "/k net use",
                .UseShellExecute = True
            }
            ' net use lists the current session's network connections in the console, which stays
            ' open.
            Process.Start(psi)
        Catch ex As Exception
            MessageBox.Show("Fehler beim Anzeigen der Netzlaufwerke: " & ex.Message)
        End Try
    End Sub

    Private Sub HardwareÜbersichtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HardwareübersichtToolStripMenuItem.Click
        Try
            ' Fixed output path. If C:\Temp does not exist, Set-Content fails inside the
            ' PowerShell window, and this method only sees failures to start the process.
            Dim filePath As String = "C:\Temp\hardwareinfo.txt"
            ' Each query's output is turned into text by Out-String and appended to the $info
            ' array. The array is then written to the file and echoed by the final bare $info. The
            ' script uses only single quotes so that it fits inside the double quotes around
            ' -Command.
            Dim psCommand As String =
            "$info = @();" &
            "$info += Get-ComputerInfo | Out-String;" &
            "$info += Get-WmiObject Win32_Processor | Out-String;" &
            "$info += Get-WmiObject Win32_PhysicalMemory | Out-String;" &
            "$info += Get-WmiObject Win32_BaseBoard | Out-String;" &
            "$info += Get-WmiObject Win32_BIOS | Out-String;" &
            "$info += Get-WmiObject Win32_DiskDrive | Out-String;" &
            "$info += Get-WmiObject Win32_LogicalDisk | Out-String;" &
            "$info += Get-WmiObject Win32_VideoController | Out-String;" &
            "$info += Get-WmiObject Win32_NetworkAdapterConfiguration | Where-Object { $_.IPEnabled -eq $true } | Out-String;" &
            "$info | Set-Content -Path '" & filePath & "';" &
            "$info"

            ' -NoExit leaves the window open after the script finishes, so the printed report
            ' stays visible.
            Dim psi As New ProcessStartInfo() With {
            .FileName = "powershell.exe",
            .Arguments = "-NoExit -Command """ & psCommand & """",
            .UseShellExecute = True
        }
            Process.Start(psi)
        Catch ex As Exception
            MessageBox.Show("Fehler beim Ausführen von PowerShell: " & ex.Message)
        End Try
    End Sub

    Private Sub Windows11ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Windows11ToolStripMenuItem.Click
        Try
            ' The TPM class is queried in its own namespace. If no TPM object comes back,
            ' $tpm.SpecVersion is null and the -match test is false, which prints the red message.
            ' -match treats '2.0' as a regular expression, so the dot matches any single
            ' character.
            Dim psCommand As String =
            "$tpm = Get-WmiObject -Namespace 'Root\CIMv2\Security\MicrosoftTpm' -Class Win32_Tpm;" &
            "$cpu = (Get-CimInstance Win32_Processor).Name;" &
            "Write-Host '================ Windows 11 Kompatibilitätscheck ================';" &
            "if ($tpm.SpecVersion -match '2.0') { Write-Host 'TPM-Version: OK (2.0 oder höher)' -ForegroundColor Green }" &
            "else { Write-Host 'TPM-Version: NICHT ausreichend (erfordert TPM 2.0)' -ForegroundColor Red };" &
            "Write-Host 'Prozessor: ' $cpu;" &
            "Write-Host 'Hinweis: Die CPU-Kompatibilität sollte manuell anhand der offiziellen Liste geprüft werden, es gilt aber Intel ab Gen. 8 ist Windows 11 freigeben:';" &
            "Write-Host 'https://learn.microsoft.com/de-de/windows-hardware/design/minimum/supported/windows-11-supported-intel-processors';" &
            "Pause"

            ' Runs the check elevated and with -NoExit. The closing Pause waits for a key, and a
            ' declined elevation prompt ends in the Catch.
            Dim psi As New ProcessStartInfo() With {
            .FileName = "powershell.exe",
            .Arguments = "-NoExit -Command """ & psCommand & """",
            .UseShellExecute = True,
            .Verb = "runas"
        }
            Process.Start(psi)
        Catch ex As Exception
            MessageBox.Show("Fehler beim Ausführen der Prüfung: " & ex.Message)
        End Try
    End Sub

End Class
