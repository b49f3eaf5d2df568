Imports System.Globalization
Imports System.Text.RegularExpressions

''' <summary>The jobs that ask WMI, answered under Mono by the stand-in in stubs/System.Management.</summary>
Public Class WmiTests

    <Fact>
    Sub RamLabel_ShowsFreeOfTotal()
        WithMainForm(Sub(form)
                         Dim ram = Item(form, "ToolStripLabel6")
                         ' The label keeps "#RAM" until the RAM job has written its result.
                         Assert.True(WaitFor(Function() ram.Text <> "#RAM"))
                         Assert.Matches("^\S+ GB frei von \S+ GB$", ram.Text)
                         Dim figures = Regex.Match(ram.Text, "^(\S+) GB frei von (\S+)").Groups
                         ' Both figures are parsed with the current culture, and free must lie in
                         ' [0.01, total], e.g. "3,2 GB frei von 15,5" gives 3.2 within 0.01 to
                         ' 15.5.
                         Assert.InRange(Double.Parse(figures(1).Value, CultureInfo.CurrentCulture), 0.01, Double.Parse(figures(2).Value, CultureInfo.CurrentCulture))
                     End Sub)
    End Sub

    <Fact>
    Sub HardwareWindow_ListsProcessorAndOperatingSystem()
        WithMainForm(Sub(form)
                         Item(form, "GesamtübersichtToolStripMenuItem").PerformClick()
                         ' Single fails when the menu entry opened none or several of these
                         ' windows.
                         Dim window = Application.OpenForms.OfType(Of Hardwareuebersicht)().Single()
                         Dim lines = Text(window, "RichTextBox1")
                         Assert.Matches("(?m)^Prozessor: \S.*$", lines)
                         ' Also where the board names no maker or product, as in many virtual machines.
                         Assert.Matches("(?m)^Mainboard: ", lines)
                         ' The system name must be followed by its architecture, either 32-bit or
                         ' 64-bit.
                         Assert.Matches("(?m)^Betriebssystem: \S.* (32|64)-bit$", lines)
                     End Sub)
    End Sub

    <Fact>
    Sub StopOutlook_WithoutOwnInstance_SaysNoneFound()
        WithMainForm(Sub(form)
                         ' Expects the "none found" message, because no Outlook process owned by
                         ' the current user runs during the test.
                         Dim message = MessageOf(Sub() Item(form, "OutlookToolStripMenuItem").PerformClick())
                         Assert.Equal("Es wurde keine Outlook-Instanz des aktuellen Benutzers gefunden.", message)
                     End Sub)
    End Sub

End Class
