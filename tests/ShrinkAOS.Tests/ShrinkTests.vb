''' <summary>
''' Drives the main window through its controls and checks the outcome: Browse copies the folder
''' dialog's chosen path into TextBox1; Shrink moves the files covered by the ticked boxes into
''' Java/RemovedFiles, leaves the others in place and clears the wait cursor; Shrink without a
''' usable folder only sets a status message and starts neither worker; SelectAll and SelectNone
''' change only the boxes in the first three groups. Each test opens its own window and closes it.
''' </summary>
Public Class ShrinkTests

    <Fact>
    Public Sub BrowsePutsTheChosenFolderIntoThePath()
        Dim Folder As String = MakeOsFolder()
        Dim Main As ShrinkAOS.Form1 = OpenMainWindow()
        Main.FolderBrowserDialog1.SelectedPath = Folder

        Assert.Equal(1, Answering(AddressOf Main.Browse.PerformClick))

        Assert.Equal(Folder, Main.TextBox1.Text)
        Main.Close()
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ShrinkMovesTheTickedBoxesFilesIntoRemovedFiles(InCurrentFolder As Boolean)
        Dim Folder As String = MakeOsFolder("Java/net_rim_yahoo_im.cod", "YahooMessenger.alx", "Java/net_rim_bb_docview.cod",
                                            "Java/net_rim_bb_gas.cod", "Java/net_rim_bb_setupwizard_images_9500.cod", "Java/net_rim_aim.cod", "icq.alx")
        Dim Main As ShrinkAOS.Form1 = OpenMainWindow()
        UseFolder(Main, Folder, InCurrentFolder)
        Main.CheckBox12.Checked = True
        Main.CheckBox40.Checked = True
        Main.BBMaps.Checked = True
        Main.CheckBox23.Checked = True

        ShrinkAndWait(Main)

        Dim Removed As String = Path.Combine(Folder, "Java", "RemovedFiles")
        ' Ordinal order puts capitals first, so YahooMessenger.alx ('Y' is 89) sorts before every
        ' net_rim_ name ('n' is 110), and both the .alx and .cod files end up in the one
        ' Java/RemovedFiles folder.
        Assert.Equal({"YahooMessenger.alx", "net_rim_bb_docview.cod", "net_rim_bb_gas.cod", "net_rim_bb_setupwizard_images_9500.cod", "net_rim_yahoo_im.cod"},
                     Directory.GetFiles(Removed).Select(AddressOf Path.GetFileName).OrderBy(Function(Name) Name, StringComparer.Ordinal))
        Assert.True(File.Exists(Path.Combine(Folder, "Java", "net_rim_aim.cod")))
        Assert.True(File.Exists(Path.Combine(Folder, "icq.alx")))
        Assert.False(Main.UseWaitCursor)
        Main.Close()
    End Sub

    <Fact>
    Public Sub ShrinkWithoutAnOsFolderOnlyTellsHowToChooseOne()
        Dim Main As ShrinkAOS.Form1 = OpenMainWindow()

        Assert.Equal(1, Answering(AddressOf Main.Shrink.PerformClick))
        Assert.Equal("Make sure you place this!", Main.ToolStripStatusLabel1.Text)

        ' A non-empty path that is not an OS install folder must give a different message from the
        ' empty one.
        Main.TextBox1.Text = "C:\Program Files\Common Files\Research In Motion\Shared\Loader Files"
        Assert.Equal(1, Answering(AddressOf Main.Shrink.PerformClick))
        Assert.Equal("Make sure you choose your OS's install folder!", Main.ToolStripStatusLabel1.Text)

        Assert.False(Main.BrowseDirWorker1.IsBusy OrElse Main.ShrinkDirWorker1.IsBusy)
        Main.Close()
    End Sub

    <Fact>
    Public Sub SelectAllAndSelectNoneTickOnlyTheRemovalOptions()
        Dim Main As ShrinkAOS.Form1 = OpenMainWindow()
        Dim Options As CheckBox() = {Main.GroupBox1, Main.GroupBox2, Main.GroupBox3}.SelectMany(Function(Group) Group.Controls.Cast(Of CheckBox)).ToArray()

        Main.SelectAll.PerformClick()
        Assert.Equal(54, Options.Count(Function(Box) Box.Checked))
        Assert.False(Main.ShrinkDir.Checked OrElse Main.MMS.Checked OrElse Main.Lock.Checked OrElse Main.QuickLaunch.Checked OrElse Main.QLaunch148.Checked)

        Main.SelectNone.PerformClick()
        Assert.Equal(0, Options.Count(Function(Box) Box.Checked))
        Main.Close()
    End Sub

End Class
