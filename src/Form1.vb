' Form that drives a folder-shrinking task through two background workers, chosen by the ShrinkDir
' checkbox. With the box checked, Shrink starts ShrinkDirWorker1 directly; unchecked, it first
' checks the folder in TextBox1, which Browse fills, and then starts BrowseDirWorker1. Both paths
' guard against a worker that is already busy and switch on the wait cursor before starting.
' Select All and Select None share one handler that sets every checkbox in three group boxes.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Loader As System.Windows.Forms.Button
    Friend WithEvents Browse As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ShrinkDir As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ShrinkDirWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BrowseDirWorker1 As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' The two If blocks test Checked and Unchecked separately, so an Indeterminate ShrinkDir
    ''' matches neither and the click does nothing.
    ''' </summary>
    Private Sub Shrink_Click(sender As Object, e As EventArgs) Handles Shrink.Click
        If ShrinkDir.CheckState = CheckState.Checked Then
            ' RunWorkerAsync throws InvalidOperationException on a running worker, so a repeated
            ' click while busy just returns.
            If ShrinkDirWorker1.IsBusy = True Then
                Exit Sub
            End If
            ' The wait cursor is set on the UI thread before the work begins.
            UseWaitCursor = True
            ShrinkDirWorker1.RunWorkerAsync()
        End If
        If ShrinkDir.CheckState = CheckState.Unchecked Then
            ' An empty path means no folder has been chosen, so the user gets directions instead
            ' of a worker run.
            If String.IsNullOrEmpty(TextBox1.Text) Then
                MsgBox("You must place this .exe in your OS's Install folder and check the box below Browse. Otherwise, you must click Browse and choose the OS folder you would like Shrunk.")
                ToolStripStatusLabel1.Text = "Make sure you place this!"
            ElseIf TextBox1.Text = "C:\Program Files (x86)\Common Files\Research In Motion\Shared\Loader Files" Then
                MsgBox("Make sure you choose your OS's install folder!")
                ToolStripStatusLabel1.Text = "Make sure you choose your OS's install folder!"
            ElseIf TextBox1.Text = "C:\Program Files\Common Files\Research In Motion\Shared\Loader Files" Then
                MsgBox("Make sure you choose your OS's install folder!")
                ToolStripStatusLabel1.Text = "Make sure you choose your OS's install folder!"
            ElseIf TextBox1.Text = "D:\Program Files (x86)\Common Files\Research In Motion\Shared\Loader Files" Then
                MsgBox("Make sure you choose your OS's install folder!")
                ToolStripStatusLabel1.Text = "Make sure you choose your OS's install folder!"
            ElseIf TextBox1.Text = "D:\Program Files\Common Files\Research In Motion\Shared\Loader Files" Then
                MsgBox("Make sure you choose your OS's install folder!")
                ToolStripStatusLabel1.Text = "Make sure you choose your OS's install folder!"
            ElseIf TextBox1.Text = "E:\Program Files (x86)\Common Files\Research In Motion\Shared\Loader Files" Then
                MsgBox("Make sure you choose your OS's install folder!")
                ToolStripStatusLabel1.Text = "Make sure you choose your OS's install folder!"
            ElseIf TextBox1.Text = "E:\Program Files\Common Files\Research In Motion\Shared\Loader Files" Then
                MsgBox("Make sure you choose your OS's install folder!")
                ToolStripStatusLabel1.Text = "Make sure you choose your OS's install folder!"
            Else
                ' Same busy guard as above, so a second click cannot restart BrowseDirWorker1.
                If BrowseDirWorker1.IsBusy = True Then
                    Exit Sub
                End If
                UseWaitCursor = True
                BrowseDirWorker1.RunWorkerAsync()
            End If
        End If
    End Sub

    Private Sub Browse_Click(sender As Object, e As EventArgs) Handles Browse.Click
        ' Only OK copies the selection, so a cancelled dialog leaves TextBox1 unchanged.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Ticks (Select All) or unticks (Select None) every box of the three removal groups. The Fixes
    ''' group and ShrinkDir are left as they are.
    ''' </summary>
    Private Sub SelectAll_Click(sender As Object, e As EventArgs) Handles SelectAll.Click, SelectNone.Click
        For Each Group As GroupBox In New GroupBox() {GroupBox1, GroupBox2, GroupBox3}
            ' Every control in each group is cast to CheckBox, so the groups must hold only
            ' checkboxes.
            For Each Box As CheckBox In Group.Controls
                ' One handler serves both buttons: True when SelectAll raised the click, False for
                ' SelectNone.
                Box.Checked = sender Is SelectAll
            Next
        Next
    End Sub

End Class
