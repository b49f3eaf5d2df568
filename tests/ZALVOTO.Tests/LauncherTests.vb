Imports System.Reflection

''' <summary>
''' The buttons, links and menu entries that start a Windows program. The stand-ins in stubs/bin,
''' first on PATH, write the line they were started with to the log.
''' </summary>
Public Class LauncherTests
    Implements IDisposable

    ''' <summary>
    ''' GetTempFileName creates an empty file, so the log can be read before anything starts, and
    ''' xUnit makes a new instance for each test, so each test gets a log of its own.
    ''' </summary>
    Private ReadOnly log As String = IO.Path.GetTempFileName()

    ''' <summary>
    ''' Runs once before the first test: it walks up from the build output folder to the first
    ''' folder that holds stubs/bin and puts that path first on PATH, so a program name is found in
    ''' stubs/bin before anywhere else.
    ''' </summary>
    Shared Sub New()
        Dim folder = New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until IO.Directory.Exists(IO.Path.Combine(folder.FullName, "stubs", "bin"))
            folder = folder.Parent
        Loop
        ' The old PATH stays behind the new entry, and Control_WithoutItsProgram_ShowsError relies
        ' on stubs/bin being the first entry, e.g. "/repo/stubs/bin:/usr/bin".
        Environment.SetEnvironmentVariable("PATH", IO.Path.Combine(folder.FullName, "stubs", "bin") & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    Sub New()
        ' Set before any click, so each started program inherits the variable and writes to this
        ' test's log.
        Environment.SetEnvironmentVariable("ZALVOTO_STUB_LOG", log)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        ' Clearing the variable and deleting the file keeps one test's starts out of the next
        ' test's log.
        Environment.SetEnvironmentVariable("ZALVOTO_STUB_LOG", Nothing)
        IO.File.Delete(log)
    End Sub

    ''' <summary>
    ''' Each row pairs a control's name with the text its logged command line must begin with, so
    ''' trailing arguments still pass, e.g. Button5 must log a line starting "shutdown.exe /r /t 0".
    ''' </summary>
    Public Shared ReadOnly Property Programs As New TheoryData(Of String, String) From {
        {"Button2", "taskmgr"},
        {"Button4", "mstsc"},
        {"Button5", "shutdown.exe /r /t 0"},
        {"Button3", "shutdown.exe /s /t 0"},
        {"CMDToolStripMenuItem1", "CMD"},
        {"CMDAdministratorToolStripMenuItem", "cmd.exe"},
        {"PowershellToolStripMenuItem1", "powershell.exe"},
        {"PowershellAdminToolStripMenuItem", "powershell.exe"},
        {"ComputerverwaltungToolStripMenuItem", "compmgmt.msc"},
        {"NetzwerkverbindungenToolStripMenuItem", "explorer.exe shell:::{7007ACC7-3202-11D1-AAD2-00805FC1270E}"},
        {"DruckerverwaltungToolStripMenuItem", "printmanagement.msc"},
        {"SystemsteuerungToolStripMenuItem", "control"},
        {"ToolStripMenuItem2", "msconfig"},
        {"RegToolStripMenuItem", "regedit.exe"},
        {"WindowsExplorerToolStripMenuItem", "explorer"},
        {"GeräteManagerToolStripMenuItem", "devmgmt.msc"},
        {"HardwareübersichtToolStripMenuItem", "powershell.exe -NoExit -Command $info = @();$info += Get-ComputerInfo | Out-String;"},
        {"FestplattenToolStripMenuItem", "cmd.exe /k wmic logicaldisk get caption,freespace,size,volumename"},
        {"NetzlaufwerkeToolStripMenuItem", "cmd.exe /k net use"},
        {"OutlookToolStripMenuItem1", "outlook.exe"},
        {"ExplorerToolStripMenuItem1", "explorer.exe"},
        {"Windows11ToolStripMenuItem", "powershell.exe -NoExit -Command $tpm = Get-WmiObject -Namespace 'Root\CIMv2\Security\MicrosoftTpm' -Class Win32_Tpm;"}
    }

    <Theory, MemberData(NameOf(Programs))>
    Sub Control_StartsItsProgram(control As String, programLine As String)
        ' The click must show no message box, which MessageOf reports as Nothing, and must then
        ' log exactly one line, since Single fails on none or two.
        WithMainForm(Sub(form)
                         Assert.Null(MessageOf(Sub() Click(form, control)))
                         ' Waiting for the closing line feed, not for any text, keeps a
                         ' half-written line from being read.
                         Assert.True(WaitFor(Function() IO.File.ReadAllText(log).EndsWith(vbLf)), "nothing was started")
                         Assert.StartsWith(programLine, IO.File.ReadAllLines(log).Single())
                     End Sub)
    End Sub

    ''' <summary>
    ''' Only the prefix of the error box is checked, because the rest is the text of the failure and
    ''' differs from machine to machine.
    ''' </summary>
    <Theory>
    <InlineData("Button1", "Fehler beim Starten des TeamViewer: ")>
    <InlineData("Button6", "Fehler beim Starten des RustDesk: ")>
    <InlineData("LinkLabel2", "Fehler beim Öffnen des Mailprogramms: ")>
    <InlineData("LinkLabel1", "Die Webseite konnte nicht geöffnet werden: ")>
    <InlineData("OutlookToolStripMenuItem1", "Fehler beim Starten von Outlook: ")>
    Sub Control_WithoutItsProgram_ShowsError(control As String, message As String)
        ' Without stubs/bin, first on PATH, as on a PC that lacks the program.
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' Cuts PATH after its first separator, removing the stubs/bin entry:
        ' "/repo/stubs/bin:/usr/bin" becomes "/usr/bin".
        Environment.SetEnvironmentVariable("PATH", path.Substring(path.IndexOf(IO.Path.PathSeparator) + 1))
        Try
            WithMainForm(Sub(form) Assert.StartsWith(message, MessageOf(Sub() Click(form, control))))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub

    <Fact>
    Sub StopExplorer_StartsTaskkillAndSaysSo()
        WithMainForm(Sub(form)
                         Assert.Equal("Der Windows Explorer wurde beendet.", MessageOf(Sub() Click(form, "ExplorerToolStripMenuItem")))
                         ' This uses equality, not StartsWith, so a second start or any extra
                         ' argument fails the test.
                         Assert.True(WaitFor(Function() IO.File.ReadAllText(log) = "taskkill /f /im explorer.exe" & vbLf))
                     End Sub)
    End Sub

    <Fact>
    Sub Exit_ClosesMainWindow()
        WithMainForm(Sub(form)
                         Click(form, "ExitToolStripMenuItem")
                         ' Closing the main window disposes it, and WaitFor pumps messages until
                         ' that has happened.
                         Assert.True(WaitFor(Function() form.IsDisposed))
                     End Sub)
    End Sub

    ''' <summary>Clicks a button, a link label or a menu entry as the user does.</summary>
    Private Shared Sub Click(form As Form, name As String)
        ' Find with True searches nested containers, and a menu entry is no control, so it yields
        ' Nothing and falls through to Item.
        Dim control = form.Controls.Find(name, True).SingleOrDefault()
        If TypeOf control Is Button Then
            DirectCast(control, Button).PerformClick()
        ElseIf TypeOf control Is LinkLabel Then
            Dim link = DirectCast(control, LinkLabel)
            ' LinkLabel has no public way to raise LinkClicked, so the protected OnLinkClicked is
            ' invoked by reflection with the first link, which runs the form's handler.
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Else
            ' Item throws when no strip entry has this name, so a misspelt name fails rather than
            ' passing silently.
            Item(form, name).PerformClick()
        End If
    End Sub

End Class
