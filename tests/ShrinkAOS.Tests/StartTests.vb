''' <summary>
''' Runs the application's real entry point with an Application.Idle handler that acts on its first
''' call only: it records the title, status text, group captions, box count and button texts, ticks
''' CheckBox12 and closes the window so Main returns. The handler is removed in Finally so later
''' tests never trigger it. Reloading the settings then shows Yahoo was saved as true, and the
''' closing Reset restores the defaults for other tests.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensTheMainWindowAndATickedBoxStaysTicked()
        ShrinkAOS.My.MySettings.Default.Reset()
        Dim Seen As String = Nothing
        Dim Opened As EventHandler =
            Sub()
                If Seen IsNot Nothing Then Return
                Dim Main As ShrinkAOS.Form1 = ShrinkAOS.My.MyProject.Forms.Form1
                Seen = String.Join("|", Main.Text, Main.ToolStripStatusLabel1.Text,
                                   String.Join(",", {Main.GroupBox1, Main.GroupBox2, Main.GroupBox3, Main.GroupBox4}.Select(Function(Group) Group.Text)),
                                   Main.GroupBox1.Controls.Count + Main.GroupBox2.Controls.Count + Main.GroupBox3.Controls.Count,
                                   Main.Shrink.Text, Main.Putitback.Text)
                Main.CheckBox12.Checked = True
                Main.Close()
            End Sub
        AddHandler Application.Idle, Opened
        Try
            ShrinkAOS.My.MyApplication.Main(New String() {})
        Finally
            RemoveHandler Application.Idle, Opened
        End Try

        Assert.Equal("Shrink-A-OS|Welcome to Shrink-A-OS by teltetro|Languages:,IM/Social Apps:,Other features:,Fixes:|54|Shrink My OS!|Put It Back!", Seen)
        ShrinkAOS.My.MySettings.Default.Reload()
        Assert.True(ShrinkAOS.My.MySettings.Default.Yahoo)
        ShrinkAOS.My.MySettings.Default.Reset()
    End Sub

End Class
