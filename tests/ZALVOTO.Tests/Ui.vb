Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Microsoft.Win32

' Mono's WinForms and registry are shared by the whole process, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real main window as the program does: created and shown on a UI thread of its own,
''' its events and timers run by pumping that thread's messages.
''' </summary>
Module Ui

    Sub WithMainForm(check As Action(Of Form1))
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim thread As New Thread(Sub()
                                     Dim form As New Form1()
                                     Try
                                         form.Show()
                                         Application.DoEvents()
                                         check(form)
                                     Catch ex As Exception
                                         failure = ExceptionDispatchInfo.Capture(ex)
                                     Finally
                                         For Each other As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             other.Dispose()
                                         Next
                                         form.Dispose()
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Pumps messages until the condition holds or ten seconds have passed.</summary>
    Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(10)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return condition()
    End Function

    Function Text(form As Form, name As String) As String
        Return form.Controls.Find(name, True).Single().Text
    End Function

    ''' <summary>A status strip label, or a menu entry at any depth of the strip at the top.</summary>
    Function Item(form As Form, name As String) As ToolStripItem
        Dim strips = {form.Controls("ToolStrip1"), form.Controls("StatusStrip1")}.Cast(Of ToolStrip)()
        Return Flatten(strips.SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)())).First(Function(i) i.Name = name)
    End Function

    Private Iterator Function Flatten(items As IEnumerable(Of ToolStripItem)) As IEnumerable(Of ToolStripItem)
        For Each entry In items
            Yield entry
            If TypeOf entry Is ToolStripDropDownItem Then
                For Each child In Flatten(DirectCast(entry, ToolStripDropDownItem).DropDownItems.Cast(Of ToolStripItem)())
                    Yield child
                Next
            End If
        Next
    End Function

    ''' <summary>
    ''' Runs an action that shows a MessageBox, which is modal under Mono: a timer on the same
    ''' thread reads the box's text and closes it. Returns that text.
    ''' </summary>
    Function MessageOf(action As Action) As String
        Dim message As String = Nothing
        Dim timer As New Windows.Forms.Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       If box.GetType().Name = "MessageBoxForm" Then
                                           message = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                           box.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return message
    End Function

    ''' <summary>
    ''' Writes a value to Mono's HKLM for the check, then removes what it wrote: the value, or the
    ''' topmost key it had to create.
    ''' </summary>
    Sub WithMachineValue(path As String, name As String, value As String, check As Action)
        ' Mono's registry opens SOFTWARE even where it holds no such key, so each parent's list of
        ' subkeys tells what is there.
        Dim parts = path.Split("\"c)
        Dim created As String = Nothing
        For i = 1 To parts.Length
            Using parent = Registry.LocalMachine.OpenSubKey(String.Join("\", parts, 0, i - 1))
                If Not parent.GetSubKeyNames().Contains(parts(i - 1), StringComparer.OrdinalIgnoreCase) Then
                    created = String.Join("\", parts, 0, i)
                    Exit For
                End If
            End Using
        Next
        Using key = Registry.LocalMachine.CreateSubKey(path)
            key.SetValue(name, value)
        End Using
        Try
            check()
        Finally
            If created IsNot Nothing Then
                Registry.LocalMachine.DeleteSubKeyTree(created)
            Else
                Using key = Registry.LocalMachine.OpenSubKey(path, True)
                    key.DeleteValue(name)
                End Using
            End If
        End Try
    End Sub

End Module
