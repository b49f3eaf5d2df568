Imports System.Globalization
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions

Public Class MainWindowTests

    <Fact>
    Sub Infobox_ShowsComputerUserAndDomain()
        WithMainForm(Sub(form)
                         ' Each value is compared with Environment, so the test holds on whatever
                         ' machine runs it.
                         Assert.Equal(Environment.MachineName, Text(form, "Label2"))
                         Assert.Equal(Environment.UserName, Text(form, "Label12"))
                         Assert.Equal(Environment.UserDomainName, Text(form, "Label15"))
                     End Sub)
    End Sub

    <Fact>
    Sub TeamViewerId_ShowsClientIdOrDash()
        ' WithMachineValue writes ClientID and removes it after the check, so the second form sees
        ' no value and must show a dash.
        WithMachineValue("SOFTWARE\TeamViewer", "ClientID", "123456789",
                         Sub() WithMainForm(Sub(form) Assert.Equal("123456789", Text(form, "Label1"))))
        WithMainForm(Sub(form) Assert.Equal("-", Text(form, "Label1")))
    End Sub

    <Fact>
    Sub OperatingSystem_ShowsProductNameElseEnvironmentVersion()
        ' A ProductName other than Windows 10 is expected verbatim.
        WithMachineValue("SOFTWARE\Microsoft\Windows NT\CurrentVersion", "ProductName", "Windows 11 Pro",
                         Sub() WithMainForm(Sub(form) Assert.Equal("Windows 11 Pro", Text(form, "Label16"))))
        ' Windows 11 still names itself Windows 10 in ProductName; the build tells them apart.
        WithMachineValue("SOFTWARE\Microsoft\Windows NT\CurrentVersion", "ProductName", "Windows 10 Pro",
                         Sub() WithMachineValue("SOFTWARE\Microsoft\Windows NT\CurrentVersion", "BuildLabEx", "22621.1.amd64fre.ni_release.220506-1250",
                                                Sub() WithMainForm(Sub(form) Assert.Equal("Windows 11 Pro", Text(form, "Label16")))))
        ' Both values were removed again by then, so the label must fall back to the
        ' Environment.OSVersion version string.
        WithMainForm(Sub(form) Assert.Equal(Environment.OSVersion.Version.ToString(), Text(form, "Label16")))
    End Sub

    <Fact>
    Sub IpAddress_ShowsFirstIPv4OfThisHost()
        ' Only the first IPv4 address, in the resolver's order, counts; IPv6 entries are skipped,
        ' and First throws on a host with no IPv4 address.
        Dim first = Dns.GetHostAddresses(Dns.GetHostName()).First(Function(a) a.AddressFamily = AddressFamily.InterNetwork)
        WithMainForm(Sub(form) Assert.Equal(first.ToString(), Text(form, "Label10")))
    End Sub

    <Fact>
    Sub StatusStrip_TimersFillCpuUptimeAndDisk()
        WithMainForm(Sub(form)
                         Dim cpu = Item(form, "ToolStripLabel3")
                         Dim disk = Item(form, "ToolStripLabel8")
                         Dim uptime = Item(form, "ToolStripLabel5")
                         ' The "#..." placeholders stay until the timers first tick, so the wait
                         ' ends only when all three labels have changed.
                         Assert.True(WaitFor(Function() cpu.Text <> "#CPU_Auslastung_in%" AndAlso disk.Text <> "#DISK" AndAlso uptime.Text <> "#Laufzeit"))
                         ' With "," as the separator, the pattern becomes ^\d+,\d %$ and matches
                         ' "12,5 %", with exactly one decimal digit.
                         Dim separator = Regex.Escape(CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
                         Assert.Matches("^\d+" & separator & "\d %$", cpu.Text)
                         ' Days, then hours, minutes and seconds with two digits each, e.g. "3d
                         ' 04:05:06".
                         Assert.Matches("^\d+d \d\d:\d\d:\d\d$", uptime.Text)
                         ' Mono has no drive C:, so the handler shows its own error text.
                         Assert.Equal("Fehler beim Lesen von C:", disk.Text)
                     End Sub)
    End Sub

    <Fact>
    Sub InfoButton_OpensInfoWindow()
        WithMainForm(Sub(form)
                         Item(form, "ToolStripDropDownButton3").PerformClick()
                         ' Single fails if the button opened no Info window or two.
                         Dim info = Application.OpenForms.OfType(Of Info)().Single()
                         Assert.True(info.Visible)
                         Assert.Equal("ZALVOTO (140425)", Text(info, "Label1"))
                     End Sub)
    End Sub

End Class
