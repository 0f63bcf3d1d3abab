''' <summary>
''' Tests the Put it back button, which moves the files of ticked boxes from Java/RemovedFiles back
''' into Java. The theory runs once with the folder picked through Browse and once as the current
''' folder. The fact covers a folder with no RemovedFiles. Each test counts the dialogs that the
''' click opens and checks the files and the status label.
''' </summary>
Public Class PutBackTests

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub PutBackReturnsTheTickedBoxesFilesToJava(InCurrentFolder As Boolean)
        ' The five boxes ticked below are expected to bring back every file except
        ' net_rim_aim.cod, which stays behind.
        Dim Folder As String = MakeOsFolder("Java/RemovedFiles/net_rim_bb_smime.cod", "Java/RemovedFiles/net_rim_bb_qm_peer.cod",
                                            "Java/RemovedFiles/net_rim_bb_gas.cod", "Java/RemovedFiles/net_rim_bb_docview.cod",
                                            "Java/RemovedFiles/net_rim_bb_setupwizard_images_9500.cod", "Java/RemovedFiles/net_rim_aim.cod")
        Dim Main As ShrinkAOS.Form1 = OpenMainWindow()
        UseFolder(Main, Folder, InCurrentFolder)
        Main.CheckBox52.Checked = True
        Main.BBM.Checked = True
        Main.BBMaps.Checked = True
        Main.CheckBox40.Checked = True
        Main.CheckBox23.Checked = True

        ' The click is expected to open exactly one dialog.
        Assert.Equal(1, Answering(AddressOf Main.Putitback.PerformClick))

        ' The ordinal sort makes the check independent of the order in which the directory is
        ' listed.
        Assert.Equal({"net_rim_bb_docview.cod", "net_rim_bb_gas.cod", "net_rim_bb_qm_peer.cod", "net_rim_bb_setupwizard_images_9500.cod", "net_rim_bb_smime.cod"},
                     Directory.GetFiles(Path.Combine(Folder, "Java")).Select(AddressOf Path.GetFileName).OrderBy(Function(Name) Name, StringComparer.Ordinal))
        Assert.True(File.Exists(Path.Combine(Folder, "Java", "RemovedFiles", "net_rim_aim.cod")))
        Assert.Equal("Your OS has been put back. Launch Loader/Desktop Manager to update to your phone.", Main.ToolStripStatusLabel1.Text)
        Main.Close()
    End Sub

    <Fact>
    Public Sub PutBackWithoutRemovedFilesMovesNothing()
        ' The file sits directly in Java and there is no RemovedFiles, so the ticked box must
        ' leave it where it is.
        Dim Folder As String = MakeOsFolder("Java/net_rim_bb_smime.cod")
        Dim Main As ShrinkAOS.Form1 = OpenMainWindow()
        UseFolder(Main, Folder, False)
        Main.CheckBox52.Checked = True

        ' One dialog still opens even when there is nothing to restore.
        Assert.Equal(1, Answering(AddressOf Main.Putitback.PerformClick))

        Assert.Equal("No RemovedFiles folder to restore.", Main.ToolStripStatusLabel1.Text)
        Assert.True(File.Exists(Path.Combine(Folder, "Java", "net_rim_bb_smime.cod")))
        Main.Close()
    End Sub

End Class
