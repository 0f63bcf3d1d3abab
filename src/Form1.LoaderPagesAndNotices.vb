' Handles a form's button clicks and checkbox changes: one button launches a locally installed
' loader program, three open web pages in the default browser, and four checkboxes show an
' advisory message when ticked. Each click handler sets the status strip label to an interim
' message, performs its action, then puts back the welcome text within the same handler, so the
' label ends on the welcome text once the handler returns normally. The checkbox handlers only
' inform the user and do not change the box's state.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses on the handlers below can bind to these controls.
    ''' </summary>
    Friend WithEvents Shrink As System.Windows.Forms.Button
    Friend WithEvents QuickLaunch As System.Windows.Forms.CheckBox
    Friend WithEvents Lock As System.Windows.Forms.CheckBox
    Friend WithEvents MMS As System.Windows.Forms.CheckBox
    Friend WithEvents QLaunch148 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Probes a fixed list of drive and folder locations and starts only the first existing copy,
    ''' minimized with focus. Shell returns once the process starts, without waiting for it to
    ''' finish.
    ''' </summary>
    Private Sub Loader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loader.Click
        ToolStripStatusLabel1.Text = "Launching Loader to update your phone. Please plug it in now."
        ' Order decides the winner: if copies exist under both C:\Program Files (x86) and
        ' C:\Program Files, the x86 one is launched because it is tested first.
        If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Common Files\Research In Motion\AppLoader\Loader.exe") = True Then
            Shell("C:\Program Files (x86)\Common Files\Research In Motion\AppLoader\Loader.exe", AppWinStyle.MinimizedFocus)
        ElseIf My.Computer.FileSystem.FileExists("C:\Program Files\Common Files\Research In Motion\AppLoader\Loader.exe") = True Then
            Shell("C:\Program Files\Common Files\Research In Motion\AppLoader\Loader.exe", AppWinStyle.MinimizedFocus)
            ElseIf My.Computer.FileSystem.FileExists("D:\Program Files (x86)\Common Files\Research In Motion\AppLoader\Loader.exe") = True Then
            Shell("D:\Program Files (x86)\Common Files\Research In Motion\AppLoader\Loader.exe", AppWinStyle.MinimizedFocus)
        ElseIf My.Computer.FileSystem.FileExists("D:\Program Files\Common Files\Research In Motion\AppLoader\Loader.exe") = True Then
            Shell("D:\Program Files\Common Files\Research In Motion\AppLoader\Loader.exe", AppWinStyle.MinimizedFocus)
            ElseIf My.Computer.FileSystem.FileExists("E:\Program Files\Common Files\Research In Motion\AppLoader\Loader.exe") = True Then
            Shell("E:\Program Files\Common Files\Research In Motion\AppLoader\Loader.exe", AppWinStyle.MinimizedFocus)
            ElseIf My.Computer.FileSystem.FileExists("E:\Program Files (x86)\Common Files\Research In Motion\AppLoader\Loader.exe") = True Then
            Shell("E:\Program Files (x86)\Common Files\Research In Motion\AppLoader\Loader.exe", AppWinStyle.MinimizedFocus)
        ElseIf My.Computer.FileSystem.FileExists("F:\Program Files\Common Files\Research In Motion\AppLoader\Loader.exe") = True Then
            Shell("F:\Program Files\Common Files\Research In Motion\AppLoader\Loader.exe", AppWinStyle.MinimizedFocus)
        End If
        ' Runs whether or not a loader was found, restoring the default status text.
        ToolStripStatusLabel1.Text = "Welcome to Shrink-A-OS by teltetro"
    End Sub

    Private Sub FAQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FAQ.Click
        ToolStripStatusLabel1.Text = "Opening the F.A.Q./Help page..."
        ' Passing a URL to Process.Start hands it to the shell, which opens it in the default
        ' browser. If this throws, the status reset below is skipped and the interim text stays.
        System.Diagnostics.Process.Start("http://www.sellevik.example/bb/shrinkfaq.html")
        ToolStripStatusLabel1.Text = "Welcome to Shrink-A-OS by teltetro"
    End Sub

    Private Sub Suggestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suggestion.Click
        ToolStripStatusLabel1.Text = "Opening the Suggestion page..."
        ' Same pattern as the help page: interim status, open the page, restore the welcome text.
        System.Diagnostics.Process.Start("http://www.sellevik.example/bb/suggestion.html")
        ToolStripStatusLabel1.Text = "Welcome to Shrink-A-OS by teltetro"
    End Sub

    Private Sub Donation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Donation.Click
        ToolStripStatusLabel1.Text = "Opening the Donate page..."
        ' Same pattern again for the donate page.
        System.Diagnostics.Process.Start("http://www.sellevik.example/bb/donate.html")
        ToolStripStatusLabel1.Text = "Welcome to Shrink-A-OS by teltetro"
    End Sub

    Private Sub QuickLaunch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickLaunch.CheckedChanged
        ' CheckedChanged fires on both ticking and unticking, so the test limits the notice to the
        ' unchecked-to-checked change. Setting Checked from code raises it too.
        If QuickLaunch.Checked Then
            MsgBox("This has been fixed in Quick Launch 1.5, which is free. Try upgrading to that before you add this fix. It should work fine without it.")
        End If
    End Sub

    Private Sub QLaunch148_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QLaunch148.CheckedChanged
        ' Same notice and same checked-only guard as QuickLaunch, for this separate checkbox.
        If QLaunch148.Checked Then
            MsgBox("This has been fixed in Quick Launch 1.5, which is free. Try upgrading to that before you add this fix. It should work fine without it.")
        End If
    End Sub

    Private Sub MMS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MMS.CheckedChanged
        ' The message is purely informational and does not undo the tick.
        If MMS.Checked Then
            MsgBox("This has been fixed since .132, so it's not really required anymore. But if you are on an older version, feel free to use it.")
        End If
    End Sub

    Private Sub Lock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lock.CheckedChanged
        ' As with the other boxes, unticking shows nothing.
        If Lock.Checked Then
            MsgBox("This has been fixed in .148, so it's not really required anymore. But if you are on .141, feel free to use it.")
        End If
    End Sub


End Class
