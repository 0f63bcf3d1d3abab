' What the tests share: OS folders to work on, the main window as the program builds it, and a
' hand that answers the message boxes and dialogs the program opens on the way.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers

    ''' <summary>
    ''' Makes a new OS folder holding the given files (paths relative to it, with /), each file
    ''' holding its own name.
    ''' </summary>
    Function MakeOsFolder(ParamArray Files As String()) As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "ShrinkAOS-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Folder, "Java"))
        For Each Name As String In Files
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(Folder, Name)))
            File.WriteAllText(Path.Combine(Folder, Name), Name)
        Next
        Return Folder
    End Function

    ''' <summary>
    ''' Shows a new main window with no box ticked. The boxes are bound to My.Settings, which one
    ''' process shares, so the settings go back to their defaults first. A control touched from
    ''' another thread than the window's throws, as it does on Windows under a debugger.
    ''' </summary>
    Function OpenMainWindow() As ShrinkAOS.Form1
        ShrinkAOS.My.MySettings.Default.Reset()
        Control.CheckForIllegalCrossThreadCalls = True
        Dim Main As New ShrinkAOS.Form1
        Main.Show()
        Return Main
    End Function

    ''' <summary>
    ''' Runs Action while a timer presses the OK button of each message box or dialog that opens
    ''' over the main window, and returns how many there were.
    ''' </summary>
    Function Answering(Action As Action) As Integer
        Dim Answered As Integer = 0
        Dim Hand As New Timer With {.Interval = 100}
        AddHandler Hand.Tick,
            Sub()
                For Each Dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If TypeOf Dialog Is ShrinkAOS.Form1 OrElse Not Dialog.Visible Then Continue For
                    Answered += 1
                    If Dialog.AcceptButton IsNot Nothing Then
                        Dialog.AcceptButton.PerformClick()
                    Else
                        Dialog.Close()
                    End If
                Next
            End Sub
        Hand.Start()
        Try
            Action()
        Finally
            Hand.Dispose()
        End Try
        Return Answered
    End Function

    ''' <summary>Clicks Shrink My OS! and waits until the worker it starts is done.</summary>
    Sub ShrinkAndWait(Main As ShrinkAOS.Form1)
        Main.Shrink.PerformClick()
        Do While Main.BrowseDirWorker1.IsBusy OrElse Main.ShrinkDirWorker1.IsBusy
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Application.DoEvents()
    End Sub

    ''' <summary>Points the main window at Folder the way the user chose: Browse, or the current folder.</summary>
    Sub UseFolder(Main As ShrinkAOS.Form1, Folder As String, InCurrentFolder As Boolean)
        If InCurrentFolder Then
            Environment.CurrentDirectory = Folder
            Main.ShrinkDir.Checked = True
        Else
            Main.FolderBrowserDialog1.SelectedPath = Folder
            Main.TextBox1.Text = Folder
        End If
    End Sub

End Module
