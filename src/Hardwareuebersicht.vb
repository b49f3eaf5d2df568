' Fills RichTextBox1 with a hardware summary when the form loads. It queries five WMI classes in a
' fixed order (processor, memory modules, baseboard, BIOS, operating system) and appends one
' labelled line for each returned object.
Imports System.Management
Public Class Hardwareuebersicht

    ' Beim Laden des Formulars
    Private Sub Hardwareuebersicht_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LadeHardwareinfo()
    End Sub

    ' Lädt und zeigt die Hardwareinformationen im RichTextBox
    Private Sub LadeHardwareinfo()
        ' Clearing first makes each call rebuild the listing instead of adding to earlier text.
        RichTextBox1.Clear() ' RichTextBox leeren

        ' Prozessorinfo abrufen
        For Each obj As ManagementObject In New ManagementObjectSearcher("SELECT * FROM Win32_Processor").Get()
            RichTextBox1.AppendText("Prozessor: " & obj("Name").ToString() & Environment.NewLine)
        Next

        ' RAM-Module abrufen und Größe je Modul anzeigen
        For Each obj As ManagementObject In New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMemory").Get()
            ' Capacity is given in bytes; "/" yields a Double, so 8589934592 bytes shows as "8.00"
            ' GB, with the decimal separator of the current culture.
            Dim capacity As Int64 = Convert.ToInt64(obj("Capacity"))
            RichTextBox1.AppendText("RAM-Modul: " & (capacity / (1024 * 1024 * 1024)).ToString("0.00") & " GB" & Environment.NewLine)
        Next

        ' Mainboard-Infos abrufen
        For Each obj As ManagementObject In New ManagementObjectSearcher("SELECT * FROM Win32_BaseBoard").Get()
            ' Convert.ToString turns a null property into empty text, so a missing manufacturer or
            ' product still produces a line.
            RichTextBox1.AppendText("Mainboard: " & Convert.ToString(obj("Manufacturer")) & " - " & Convert.ToString(obj("Product")) & Environment.NewLine)
        Next

        ' BIOS-Informationen abrufen
        For Each obj As ManagementObject In New ManagementObjectSearcher("SELECT * FROM Win32_BIOS").Get()
            RichTextBox1.AppendText("BIOS-Version: " & obj("SMBIOSBIOSVersion").ToString() & Environment.NewLine)
        Next

        ' Betriebssysteminfos abrufen
        For Each obj As ManagementObject In New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem").Get()
            ' Caption and architecture share one line, joined by a space.
            RichTextBox1.AppendText("Betriebssystem: " & obj("Caption").ToString() & " " & obj("OSArchitecture").ToString() & Environment.NewLine)
        Next
    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged

    End Sub
End Class
