Imports System.IO
Partial Public Class Form1
    Inherits Form

#Region "Reduce App Loader Size"


    ''' <summary>
    ''' Both workers run this same body on a background thread, and the only thing that differs
    ''' between them is which folder becomes myfolder. The method first replaces selected files in
    ''' Java with downloaded copies, keeping each original in Java\RemovedFiles. It then moves every
    ''' file that matches a checked option into that folder and finally deletes at most one
    ''' Vendor.xml. The label and progress bar are changed through Me.Invoke, while the checkboxes
    ''' are read directly. Any file or network call that throws ends the run at that point, and
    ''' every move already done stays in place.
    ''' </summary>
    Private Sub ShrinkWorkers_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BrowseDirWorker1.DoWork, ShrinkDirWorker1.DoWork
        'Here we'll make the folder, if it doesn't exist, that the removed files will be moved to.
        Dim myfolder As String
        ' sender tells which worker raised DoWork. ShrinkDirWorker1 works on the process's current
        ' directory. Any other sender uses the path chosen in FolderBrowserDialog1, and with these
        ' Handles clauses that sender can only be BrowseDirWorker1. For example, starting
        ' ShrinkDirWorker1 while the current directory is a loader's folder makes that folder the
        ' target without showing the dialog.
        If sender Is ShrinkDirWorker1 Then
            ' The current directory is read once here. Changing it later from elsewhere has no
            ' effect on this run, because every path below is built from the copied string.
            myfolder = My.Computer.FileSystem.CurrentDirectory
        Else
            ' Every later path appends to this value, so it must be the loader's top folder: the
            ' one that holds the .alx files directly and has the Java subfolder under it.
            myfolder = FolderBrowserDialog1.SelectedPath
        End If

        ' The Then branch is empty, so only the Else acts, creating RemovedFiles when it is
        ' absent. It must come before any move, because File.Move and MoveFile need the
        ' destination directory to exist. Creating the nested path also creates Java itself if it
        ' is missing, so the later searches of Java find an empty folder rather than a missing
        ' one.
        If My.Computer.FileSystem.DirectoryExists(myfolder & "\Java\RemovedFiles\") Then
        Else
            My.Computer.FileSystem.CreateDirectory(myfolder & "\Java\RemovedFiles\")
        End If

        'The following handles the "fake" progress bar.


        'For this section I just use a progressbar just to show the user something is being done. This section handles that.
        '-------------------------------------------------------------------------------------------------------------------
        Me.Invoke(New MethodInvoker(
            Sub()
                ' The lambda runs on the UI thread, which owns these controls, and Invoke blocks
                ' the worker until it returns. The label and bar are therefore updated before any
                ' file is touched.
                ToolStripStatusLabel1.Text = "Shrinking..."
                ' Resetting a bar left full by an earlier run keeps the hundred increments below
                ' within Maximum, since ProgressBar throws when Value is set above Maximum. For
                ' example, a finished run leaves Value at 100; the reset gives 0, and the loop
                ' ends at exactly 100 again.
                If ProgressBar1.Value >= 100 Then
                    ProgressBar1.Value = 0
                End If

                ' The range is set on every run so that the loop's arithmetic holds whatever the
                ' designer configured: 100 steps of 1 span 0 to 100.
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = 100
                ' All hundred steps happen inside one UI-thread call, so the bar shows full at the
                ' start of the run. It does not track how many files are later moved or
                ' downloaded.
                For i = 0 To 99
                    ProgressBar1.Value += 1
                Next

                ' The wait cursor is turned on here and turned off only in the RunWorkerCompleted
                ' handler at the end of this region. BackgroundWorker raises that event even when
                ' DoWork throws, so the cursor is restored after a failed run too.
                Me.UseWaitCursor = True
            End Sub))

        '-------------------------------------------------------------------------------------------------------------------


        'The following code removes parts of other App Loaders depending on which boxes are checked by the user.


        'Start of One Click Fix
        '-------------------------------------------------------------------------------------------------------------------

        'In this section I'll include some common fixes via the click of a button.


        'This does the following things:
        '----------------------------------
        '-Adds Lock Button to 4.1 App Loaders.
        '-Adds Quick Launch box to 4.1 App Loaders.
        '-Disables App Loader updater.


        'Here I Implemented Quick Launch for App Loaders.

        If QuickLaunch.Checked = True Then
            ' The label is changed before the six files below are handled and again after them.
            ' Each file goes through the same steps: restore an old backup, move the current file
            ' aside, then download a replacement into Java.
            Me.Invoke(New MethodInvoker(Sub() ToolStripStatusLabel1.Text = "Fixing .141 Quick Launch support..."))
            ' Each file's whole sequence is gated on the stock file being present in Java. A
            ' loader that lacks a file is not given a downloaded copy of it, and neither folder
            ' changes for that name.
            If System.IO.File.Exists(myfolder & "\Java\" & "net_rim_bb_options_app.cod") Then
                ' The restore step matters on repeat runs. After a first run, Java holds the
                ' downloaded file and RemovedFiles holds the original. This overwrite-enabled
                ' MoveFile puts the original back over the download and empties the backup slot.
                ' The Move below then finds its destination free, and RemovedFiles keeps the
                ' original instead of a downloaded copy. Without this step, File.Move would throw
                ' because the destination already exists.
                If System.IO.File.Exists(myfolder & "\Java\RemovedFiles\net_rim_bb_options_app.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder & "\Java\RemovedFiles\net_rim_bb_options_app.cod", myfolder & "\Java\net_rim_bb_options_app.cod", True)
                End If

                ' The Then branch is empty, so the move and the download happen only when myfolder
                ' is non-empty. File.Exists has already passed for the combined path by this
                ' point.
                If (myfolder = "") Then
                Else
                    ' Moves the current file into RemovedFiles as the backup. File.Move will not
                    ' overwrite, which is why the restore step above must clear that name first.
                    System.IO.File.Move(myfolder & "\Java\net_rim_bb_options_app.cod", myfolder & "\Java\RemovedFiles\net_rim_bb_options_app.cod")
                    System.IO.File.Delete(myfolder & "\Java\net_rim_bb_options_app.cod")
                    ' Downloads the replacement into the Java path that the move just vacated.
                    ' DownloadFile with these two arguments does not overwrite, so the earlier
                    ' move is what lets it succeed. If the download throws, DoWork stops here: the
                    ' original exists only in RemovedFiles, Java has no copy of the file, and no
                    ' later file is processed.
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_bb_options_app.cod", myfolder & "\Java\net_rim_bb_options_app.cod")

                End If
            End If


            ' The second file follows the same sequence as the first. Each file's block is
            ' independent, so a failure here leaves the first file already replaced.
            If System.IO.File.Exists(myfolder & "\Java\" & "net_rim_cldc_io_impl.cod") Then
                If System.IO.File.Exists(myfolder & "\Java\RemovedFiles\net_rim_cldc_io_impl.cod") Then
                    ' On a second run this returns the backed-up original to Java, overwriting the
                    ' copy downloaded last time. The backup name is then free for the Move two
                    ' statements below.
                    My.Computer.FileSystem.MoveFile(myfolder & "\Java\RemovedFiles\net_rim_cldc_io_impl.cod", myfolder & "\Java\net_rim_cldc_io_impl.cod", True)
                End If

                If (myfolder = "") Then
                Else
                    ' A file added to this set needs all four steps in this order. Dropping the
                    ' restore would make File.Move fail on any run after the first, and dropping
                    ' the move would make DownloadFile fail on the existing file.
                    System.IO.File.Move(myfolder & "\Java\net_rim_cldc_io_impl.cod", myfolder & "\Java\RemovedFiles\net_rim_cldc_io_impl.cod")
                    System.IO.File.Delete(myfolder & "\Java\net_rim_cldc_io_impl.cod")
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_cldc_io_impl.cod", myfolder & "\Java\net_rim_cldc_io_impl.cod")
                End If
            End If

            ' Third file. It is skipped unless Java holds it, so the count of replaced files
            ' depends on which of the six names this loader contains.
            If System.IO.File.Exists(myfolder & "\Java\" & "net_rim_bb_apps_framework.cod") Then
                If System.IO.File.Exists(myfolder & "\Java\RemovedFiles\net_rim_bb_apps_framework.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder & "\Java\RemovedFiles\net_rim_bb_apps_framework.cod", myfolder & "\Java\net_rim_bb_apps_framework.cod", True)
                End If

                If (myfolder = "") Then
                Else
                    ' The backup keeps the file's original name inside RemovedFiles, which is the
                    ' same name the restore step above looks for on the next run.
                    System.IO.File.Move(myfolder & "\Java\net_rim_bb_apps_framework.cod", myfolder & "\Java\RemovedFiles\net_rim_bb_apps_framework.cod")
                    System.IO.File.Delete(myfolder & "\Java\net_rim_bb_apps_framework.cod")
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_bb_apps_framework.cod", myfolder & "\Java\net_rim_bb_apps_framework.cod")
                End If
            End If

            ' Fourth file, handled the same way. The name matches exactly, with no wildcard, so
            ' only this single file is involved.
            If System.IO.File.Exists(myfolder & "\Java\" & "net_rim_cldc.cod") Then
                If System.IO.File.Exists(myfolder & "\Java\RemovedFiles\net_rim_cldc.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder & "\Java\RemovedFiles\net_rim_cldc.cod", myfolder & "\Java\net_rim_cldc.cod", True)
                End If

                If (myfolder = "") Then
                Else
                    ' After this move Java briefly lacks the file until the download on the next
                    ' statements completes.
                    System.IO.File.Move(myfolder & "\Java\net_rim_cldc.cod", myfolder & "\Java\RemovedFiles\net_rim_cldc.cod")
                    System.IO.File.Delete(myfolder & "\Java\net_rim_cldc.cod")
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_cldc.cod", myfolder & "\Java\net_rim_cldc.cod")
                End If
            End If

            ' Fifth file. Its name is a prefix of the sixth file's name, but File.Exists takes an
            ' exact path, so the two are checked separately and never confused.
            If System.IO.File.Exists(myfolder & "\Java\" & "net_rim_plazmic_mediaengine.cod") Then
                If System.IO.File.Exists(myfolder & "\Java\RemovedFiles\net_rim_plazmic_mediaengine.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder & "\Java\RemovedFiles\net_rim_plazmic_mediaengine.cod", myfolder & "\Java\net_rim_plazmic_mediaengine.cod", True)
                End If

                If (myfolder = "") Then
                Else
                    System.IO.File.Move(myfolder & "\Java\net_rim_plazmic_mediaengine.cod", myfolder & "\Java\RemovedFiles\net_rim_plazmic_mediaengine.cod")
                    System.IO.File.Delete(myfolder & "\Java\net_rim_plazmic_mediaengine.cod")
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_plazmic_mediaengine.cod", myfolder & "\Java\net_rim_plazmic_mediaengine.cod")
                End If
            End If

            ' Sixth and last file of the first set. The block then reports completion.
            If System.IO.File.Exists(myfolder & "\Java\" & "net_rim_plazmic_mediaengine_smil_format.cod") Then
                If System.IO.File.Exists(myfolder & "\Java\RemovedFiles\net_rim_plazmic_mediaengine_smil_format.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder & "\Java\RemovedFiles\net_rim_plazmic_mediaengine_smil_format.cod", myfolder & "\Java\net_rim_plazmic_mediaengine_smil_format.cod", True)
                End If

                If (myfolder = "") Then
                Else
                    System.IO.File.Move(myfolder & "\Java\net_rim_plazmic_mediaengine_smil_format.cod", myfolder & "\Java\RemovedFiles\net_rim_plazmic_mediaengine_smil_format.cod")
                    System.IO.File.Delete(myfolder & "\Java\net_rim_plazmic_mediaengine_smil_format.cod")
                    ' The same download rules apply: an existing destination or a network failure
                    ' throws and ends DoWork.
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_plazmic_mediaengine_smil_format.cod", myfolder & "\Java\net_rim_plazmic_mediaengine_smil_format.cod")
                End If
            End If

            ' This text is written after the six checks whether or not any file was present, so it
            ' appears even when nothing was replaced.
            Me.Invoke(New MethodInvoker(Sub() ToolStripStatusLabel1.Text = ".141 Quick Launch has been fixed."))
        End If

        'Here I implement the Quick Launch 4.1 code for 4.2-4.3.

        If QLaunch148.Checked = True Then
            ' This set repeats the first block's six files and adds three more, nine in all,
            ' fetched from the same download location. If both Quick Launch boxes are checked,
            ' this block runs second. For each shared file it restores the original over the copy
            ' the first block just downloaded, backs it up again and downloads again. The end
            ' state matches running this block alone.
            Me.Invoke(New MethodInvoker(Sub() ToolStripStatusLabel1.Text = "Fixing .148 Quick Launch support..."))
            ' Strings here are joined with + rather than &. Every operand is a String, so the
            ' resulting paths are identical to those in the block above.
            If System.IO.File.Exists(myfolder + "\Java\" + "net_rim_bb_options_app.cod") Then
                If System.IO.File.Exists(myfolder + "\Java\RemovedFiles\net_rim_bb_options_app.cod") Then
                    ' As in the first block, any backup from an earlier run is moved back first.
                    ' This keeps RemovedFiles holding the original and frees the destination name
                    ' for File.Move.
                    My.Computer.FileSystem.MoveFile(myfolder + "\Java\RemovedFiles\net_rim_bb_options_app.cod", myfolder + "\Java\net_rim_bb_options_app.cod", True)
                End If

                ' The empty Then branch again limits the move and download to a non-empty
                ' myfolder.
                If (myfolder = "") Then
                Else
                    ' The original goes to RemovedFiles. Because the restore ran first, this is
                    ' the loader's own file rather than one downloaded on an earlier run.
                    System.IO.File.Move(myfolder + "\Java\net_rim_bb_options_app.cod", myfolder + "\Java\RemovedFiles\net_rim_bb_options_app.cod")
                    System.IO.File.Delete(myfolder + "\Java\net_rim_bb_options_app.cod")

                    ' The replacement comes from the same location as in the first block. A failed
                    ' download leaves the original only in RemovedFiles and ends the run.
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_bb_options_app.cod", myfolder + "\Java\net_rim_bb_options_app.cod")

                End If
            End If

            ' Second of nine files. Each file's gate depends only on that file's presence in Java,
            ' not on what happened to the file before it.
            If System.IO.File.Exists(myfolder + "\Java\" + "net_rim_cldc_io_impl.cod") Then
                If System.IO.File.Exists(myfolder + "\Java\RemovedFiles\net_rim_cldc_io_impl.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder + "\Java\RemovedFiles\net_rim_cldc_io_impl.cod", myfolder + "\Java\net_rim_cldc_io_impl.cod", True)
                End If

                If (myfolder = "") Then
                Else
                    System.IO.File.Move(myfolder + "\Java\net_rim_cldc_io_impl.cod", myfolder + "\Java\RemovedFiles\net_rim_cldc_io_impl.cod")
                    System.IO.File.Delete(myfolder + "\Java\net_rim_cldc_io_impl.cod")
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_cldc_io_impl.cod", myfolder + "\Java\net_rim_cldc_io_impl.cod")
                End If
            End If

            ' Third file. The four steps are unchanged, so a change made to one file's block here
            ' has to be made to the others to keep them consistent.
            If System.IO.File.Exists(myfolder + "\Java\" + "net_rim_bb_apps_framework.cod") Then
                If System.IO.File.Exists(myfolder + "\Java\RemovedFiles\net_rim_bb_apps_framework.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder + "\Java\RemovedFiles\net_rim_bb_apps_framework.cod", myfolder + "\Java\net_rim_bb_apps_framework.cod", True)
                End If

                If (myfolder = "") Then
                Else

                    System.IO.File.Move(myfolder + "\Java\net_rim_bb_apps_framework.cod", myfolder + "\Java\RemovedFiles\net_rim_bb_apps_framework.cod")
                    System.IO.File.Delete(myfolder + "\Java\net_rim_bb_apps_framework.cod")
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_bb_apps_framework.cod", myfolder + "\Java\net_rim_bb_apps_framework.cod")
                End If
            End If

            ' Fourth file, matched by exact name.
            If System.IO.File.Exists(myfolder + "\Java\" + "net_rim_cldc.cod") Then
                If System.IO.File.Exists(myfolder + "\Java\RemovedFiles\net_rim_cldc.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder + "\Java\RemovedFiles\net_rim_cldc.cod", myfolder + "\Java\net_rim_cldc.cod", True)
                End If

                If (myfolder = "") Then
                Else
                    System.IO.File.Move(myfolder + "\Java\net_rim_cldc.cod", myfolder + "\Java\RemovedFiles\net_rim_cldc.cod")
                    System.IO.File.Delete(myfolder + "\Java\net_rim_cldc.cod")
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_cldc.cod", myfolder + "\Java\net_rim_cldc.cod")
                End If
            End If

            ' Fifth file, handled exactly like its counterpart in the first block.
            If System.IO.File.Exists(myfolder + "\Java\" + "net_rim_plazmic_mediaengine.cod") Then
                If System.IO.File.Exists(myfolder + "\Java\RemovedFiles\net_rim_plazmic_mediaengine.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder + "\Java\RemovedFiles\net_rim_plazmic_mediaengine.cod", myfolder + "\Java\net_rim_plazmic_mediaengine.cod", True)
                End If

                If (myfolder = "") Then
                Else
                    System.IO.File.Move(myfolder + "\Java\net_rim_plazmic_mediaengine.cod", myfolder + "\Java\RemovedFiles\net_rim_plazmic_mediaengine.cod")
                    System.IO.File.Delete(myfolder + "\Java\net_rim_plazmic_mediaengine.cod")
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_plazmic_mediaengine.cod", myfolder + "\Java\net_rim_plazmic_mediaengine.cod")
                End If
            End If

            ' Sixth file, the last one shared with the first block.
            If System.IO.File.Exists(myfolder + "\Java\" + "net_rim_plazmic_mediaengine_smil_format.cod") Then
                If System.IO.File.Exists(myfolder + "\Java\RemovedFiles\net_rim_plazmic_mediaengine_smil_format.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder + "\Java\RemovedFiles\net_rim_plazmic_mediaengine_smil_format.cod", myfolder + "\Java\net_rim_plazmic_mediaengine_smil_format.cod", True)
                End If

                If (myfolder = "") Then
                Else
                    System.IO.File.Move(myfolder + "\Java\net_rim_plazmic_mediaengine_smil_format.cod", myfolder + "\Java\RemovedFiles\net_rim_plazmic_mediaengine_smil_format.cod")
                    System.IO.File.Delete(myfolder + "\Java\net_rim_plazmic_mediaengine_smil_format.cod")
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_plazmic_mediaengine_smil_format.cod", myfolder + "\Java\net_rim_plazmic_mediaengine_smil_format.cod")
                End If
            End If

            ' First of the three files handled only by this block. With only the first Quick
            ' Launch box checked, it stays untouched.
            If System.IO.File.Exists(myfolder + "\Java\" + "net_rim_media.cod") Then
                If System.IO.File.Exists(myfolder + "\Java\RemovedFiles\net_rim_media.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder + "\Java\RemovedFiles\net_rim_media.cod", myfolder + "\Java\net_rim_media.cod", True)
                End If

                If (myfolder = "") Then
                Else
                    System.IO.File.Move(myfolder + "\Java\net_rim_media.cod", myfolder + "\Java\RemovedFiles\net_rim_media.cod")
                    System.IO.File.Delete(myfolder + "\Java\net_rim_media.cod")
                    ' As with every download here, the destination must be free. The move above
                    ' guarantees that, because File.Exists passed and the restore emptied the
                    ' backup name.
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_media.cod", myfolder + "\Java\net_rim_media.cod")
                End If
            End If

            ' Second file unique to this block. Like the others, it is skipped if the loader's
            ' Java folder lacks it.
            If System.IO.File.Exists(myfolder + "\Java\" + "net_rim_bb_phone_resource.cod") Then
                If System.IO.File.Exists(myfolder + "\Java\RemovedFiles\net_rim_bb_phone_resource.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder + "\Java\RemovedFiles\net_rim_bb_phone_resource.cod", myfolder + "\Java\net_rim_bb_phone_resource.cod", True)
                End If

                If (myfolder = "") Then
                Else
                    System.IO.File.Move(myfolder + "\Java\net_rim_bb_phone_resource.cod", myfolder + "\Java\RemovedFiles\net_rim_bb_phone_resource.cod")
                    System.IO.File.Delete(myfolder + "\Java\net_rim_bb_phone_resource.cod")
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_bb_phone_resource.cod", myfolder + "\Java\net_rim_bb_phone_resource.cod")
                End If
            End If

            ' Last of the nine files. After it, every file present in Java has been replaced and
            ' its original is held in RemovedFiles.
            If System.IO.File.Exists(myfolder + "\Java\" + "net_rim_bb_phone_app.cod") Then
                If System.IO.File.Exists(myfolder + "\Java\RemovedFiles\net_rim_bb_phone_app.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder + "\Java\RemovedFiles\net_rim_bb_phone_app.cod", myfolder + "\Java\net_rim_bb_phone_app.cod", True)
                End If

                If (myfolder = "") Then
                Else
                    System.IO.File.Move(myfolder + "\Java\net_rim_bb_phone_app.cod", myfolder + "\Java\RemovedFiles\net_rim_bb_phone_app.cod")
                    System.IO.File.Delete(myfolder + "\Java\net_rim_bb_phone_app.cod")
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/qlfix/net_rim_bb_phone_app.cod", myfolder + "\Java\net_rim_bb_phone_app.cod")
                End If
            End If
            ' Set after all nine checks regardless of how many files existed.
            Me.Invoke(New MethodInvoker(Sub() ToolStripStatusLabel1.Text = ".148 Quick Launch has been fixed."))

        End If

        '-------------------------------------------------------------------------------------------------------------------
        'End of One Click Fix

        'Start Non-English Removal
        '-------------------------------------------------------------------------------------------------------------------



        ' I worked the following code into a series of loops in order to catch more files. All of the following use this method.

        '-------------------------------------------------------------------------------------------------------------------

        'End Non-English Section
        '-------------------------------------------------------------------------------------------------------------------


        'Start Files Section
        '-------------------------------------------------------------------------------------------------------------------

        'In this section I'll handle the removing of random files that are present in all loaders. Read the comments for more info.

        '-------------------------------------------------------------------------------------------------------------------



        If (CheckBox1.CheckState = CheckState.Checked) Then


            'ChineseJapaneseKorean.alx
            'Replacement Available: No
            '--------------------------------------------------------------------------------------------------

            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "CJK.alx")
                ' .alx files are searched in myfolder itself, not in Java, but they are still
                ' moved to Java\RemovedFiles, so one folder collects everything removed. A pattern
                ' without wildcards matches at most one file, so this loop runs zero or one time.
                Dim myFileInfo As New FileInfo(foundFile)
                ' FileInfo supplies only the bare file name for the destination. Overwrite True
                ' replaces a same-named file left in RemovedFiles by an earlier run instead of
                ' throwing.
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' Only the top level of Java is searched. RemovedFiles is a subfolder and is never
            ' scanned, so files already moved aside are not matched again.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_tid_dynamic_transcoding_data_x_Johab.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' An exact name, so at most one match. A missing file simply produces an empty result,
            ' and nothing is moved.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_tid_dynamic_transcoding_data_KSC5601.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next


            'Replacement Available: NO (Europe specific language files)
            '--------------------------------------------------------------------------------------------------
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_eu.cod")
                ' This pattern matches names that end in _eu just before the extension. For
                ' example, x_eu.cod matches, while x_eu_y.cod does not.
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' This pattern matches only names ending in _no. The same suffix rule applies to the
            ' four loops that follow, each with its own two-letter ending.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_no.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' Ending _sv. Each loop builds its file list before moving anything, so moving files
            ' out of Java during the loop does not disturb the list.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_sv.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' Ending _id. A name with further text after _id is not matched by this pattern.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_id.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' Ending _nl. The Dutch option further down uses a different suffix, so checking one
            ' option does not remove the other's files.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_nl.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' Ending _pl. This is the last suffix under this option, which also covers the .alx
            ' file and the two exact-name files above.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_pl.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next


        End If
        'Replacement Available: NO (Korean language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox47.CheckState = CheckState.Checked) Then

            ' The word may appear anywhere in the name, and Windows matching ignores case, so a
            ' file containing Korean with a capital letter is caught as well.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*korean*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' An exact name, so it is removed only if present at the top level of Java.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_tid_dynamic_transcoding_data_EUC_KR.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (German language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox50.CheckState = CheckState.Checked) Then
            ' The word-anywhere pattern is paired with a suffix pattern on the next loop. A file
            ' matching both is moved by whichever loop runs first and is absent when the second
            ' one searches.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*german*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' Suffix pattern for the language code. It matches x_de.cod but not x_de_y.cod.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_de.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Greek language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox49.CheckState = CheckState.Checked) Then
            ' The word pattern runs first. The suffix loop below then finds only files that did
            ' not also contain the word.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*greek*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' Suffix pattern for this option's code, matched at the end of the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_el.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Hebrew language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox41.CheckState = CheckState.Checked) Then
            ' Word pattern, matched anywhere in the name and without regard to case.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*hebrew*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' The paired suffix pattern, matched only at the end of the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_he.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next


        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Chinese language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox51.CheckState = CheckState.Checked) Then
            ' Word-anywhere match, and the first of six patterns under this option.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*chinese*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' A second word pattern under the same option, matched anywhere in the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*pinyin*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' This pattern requires _zh at the very end of the name. Regional variants with text
            ' after it are left to the three loops below.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_zh.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' A wildcard after the region code allows more text before the extension. For example,
            ' x_zh_CN_y.cod matches here but not in the plain _zh loop above.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_zh_CN*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' Same shape for the next region code. Matching ignores case, so _zh_tw also matches.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_zh_TW*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' The last regional variant under this option.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_zh_HK*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Czech language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox45.CheckState = CheckState.Checked) Then
            ' The word pattern, matched anywhere in the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*czech*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' Suffix for the language code. Files already taken by the word loop no longer exist
            ' in Java when this search runs.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_cs.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Hungarian language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox48.CheckState = CheckState.Checked) Then
            ' The word pattern, matched anywhere in the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*hungarian*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' The suffix pattern, matched only at the end of the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_hu.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Turkish language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox44.CheckState = CheckState.Checked) Then
            ' The word pattern. The two loops under this option run in sequence, and neither
            ' depends on the other finding anything.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*turkish*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' The suffix pattern for this option.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_tr.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (British files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox2.CheckState = CheckState.Checked) Then
            ' The only pattern under this option places the two letters anywhere in the name, so
            ' it matches every .cod whose name contains that pair at any position, not only a
            ' suffix.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*gb*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (African language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox43.CheckState = CheckState.Checked) Then
            ' The suffix pattern runs before the word pattern here, the reverse of most options.
            ' Since a file can be moved only once, the order changes which loop moves a file
            ' matching both, not the final result.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_af.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' The word pattern, matched anywhere in the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*afrikaans*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Arabic language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox42.CheckState = CheckState.Checked) Then
            ' The suffix pattern comes first here as well.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_ar.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' The word pattern catches names that lack the suffix.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*arabic*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Catalonian language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox46.CheckState = CheckState.Checked) Then
            ' This option has only a word pattern, with no suffix loop.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*catalan*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next


        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (French language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox3.CheckState = CheckState.Checked) Then
            ' The word pattern, matched anywhere in the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*french*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' The suffix pattern, matched only at the end of the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_fr.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Spanish language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox10.CheckState = CheckState.Checked) Then
            ' The word pattern, matched anywhere in the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*spanish*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' The suffix pattern. For example, x_es.cod matches.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_es.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Portuguese language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox4.CheckState = CheckState.Checked) Then
            ' The word pattern, matched anywhere in the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*portuguese*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' This pattern requires _pt at the end of the name. A regional file such as
            ' x_pt_br.cod does not match here, which is why the loop below exists.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_pt.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' This catches the regional variant that the suffix loop above skips. Case is ignored,
            ' so _pt_BR also matches.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_pt_br.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Dutch language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox9.CheckState = CheckState.Checked) Then
            ' The word pattern, matched anywhere in the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*dutch*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' This option's suffix pattern differs from the _nl ending removed under CheckBox1, so
            ' each option removes only its own files.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_du.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Italian language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox11.CheckState = CheckState.Checked) Then
            ' The word pattern, matched anywhere in the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*italian*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' The suffix pattern, matched at the end of the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_it.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Japanese language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox37.CheckState = CheckState.Checked) Then
            ' The suffix pattern runs first for this option.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_ja.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' The word pattern runs second and finds only files the suffix loop left behind.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*japanese*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: NO (Russian language files)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox39.CheckState = CheckState.Checked) Then
            ' The word pattern, matched anywhere in the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*russian*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' The suffix pattern, the last language-specific loop in this method.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*_ru.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If

        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes S-MIME support)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox52.CheckState = CheckState.Checked) Then
            ' One exact file name, so the loop moves either that single file or nothing.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_smime.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes BBM)
        '--------------------------------------------------------------------------------------------------
        If (BBM.CheckState = CheckState.Checked) Then

            ' The two exact names under this option are handled independently. If one is missing,
            ' the other is still moved.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_qm_peer.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The resource file is matched by its exact name, so other resource files for the same
            ' component stay in place.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_qm_peer_resource_en.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Document Viewer)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox40.CheckState = CheckState.Checked) Then

            ' First of three exact names under this option. Removing all of the listed files needs
            ' no particular order.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_browser_plugin_docview.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' Second exact name under this option.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_docview.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' Third exact name under this option.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_docviewimage.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Bb Maps)
        '--------------------------------------------------------------------------------------------------
        If (BBMaps.CheckState = CheckState.Checked) Then

            ' First of four exact names under this option.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_gas.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' Second exact name. Files with similar names are untouched, because there is no
            ' wildcard.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_lbs_api.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' Third exact name. It is a prefix of neither neighbouring name as a pattern, since
            ' the match is exact.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_lbs.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' This name has a double underscore. The match is exact, so a file spelled with a
            ' single underscore is not moved.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_lbs_resource__en.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If


        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes AIM)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox8.CheckState = CheckState.Checked) Then
            ' The three letters may appear anywhere in the name, so any .cod containing them at
            ' any position is moved, not only this component's files.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*aim*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The matching .alx is looked for in myfolder, not in Java, and is moved alongside the
            ' .cod files.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "aim.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
        End If

        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Google Talk)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox5.CheckState = CheckState.Checked) Then
            ' The word appears anywhere in the name, and case is ignored.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*google*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The companion .alx, searched at the top of myfolder.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "GoogleTalk.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
        End If

        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes ICQ)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox7.CheckState = CheckState.Checked) Then
            ' Word-anywhere match on the component's name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*icq*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The companion .alx file.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "icq.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
        End If

        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes MSN)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox6.CheckState = CheckState.Checked) Then
            ' The three letters may appear anywhere in the name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*msn*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The companion .alx has a different name from the .cod pattern, so it is listed
            ' separately by its exact name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "WindowsLiveMessenger.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
        End If

        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Yahoo Messenger)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox12.CheckState = CheckState.Checked) Then
            ' Word-anywhere match.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*yahoo*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The companion .alx, matched by exact name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "YahooMessenger.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Facebook)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox13.CheckState = CheckState.Checked) Then
            ' Word-anywhere match.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*facebook*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The companion .alx.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "Facebook.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Flickr)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox14.CheckState = CheckState.Checked) Then
            ' Word-anywhere match.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*flickr*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The companion .alx.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "Flickr.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
        End If
        ''--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Documents To Go)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox16.CheckState = CheckState.Checked) Then
            ' These four prefix patterns remove the whole suite under one option. Each matches
            ' names that begin with the prefix, with any text before the extension.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "DocsToGo*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' This prefix is also searched by CheckBox18 below. If both boxes are checked, this
            ' loop moves the files and the later loop finds none.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "SheetToGo*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' Also repeated under CheckBox17. The second search is harmless because the files are
            ' already gone from Java.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "SlideshowToGo*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
            ' Also repeated under CheckBox15.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "WordToGo*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The suite's .alx, matched by exact name in myfolder. The single-component options
            ' below do not move it.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "DocumentsToGo47.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes SheetsToGo)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox18.CheckState = CheckState.Checked) Then

            ' The same search as in the suite block above. It has an effect only when that block
            ' did not run first.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "SheetToGo*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next


        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes SlideShowToGO)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox17.CheckState = CheckState.Checked) Then

            ' The same prefix search as in the suite block. It finds nothing if CheckBox16 was
            ' also checked.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "SlideshowToGo*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes WordToGo)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox15.CheckState = CheckState.Checked) Then

            ' The same prefix search as in the suite block.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "WordToGo*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next


        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes WordMole and Brickbreaker)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox21.CheckState = CheckState.Checked) Then

            ' This combined option covers two components, each with a .cod pattern and an .alx
            ' file.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*wordmole*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The first component's .alx, in myfolder.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "WordMole.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The second component's word-anywhere pattern.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*brickbreaker*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The second component's .alx.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "BrickBreaker.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If

        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Brickbreaker)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox20.CheckState = CheckState.Checked) Then

            ' Repeats the search done by CheckBox21. With both boxes checked, this loop and the
            ' .alx loop below find nothing.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*brickbreaker*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next


            ' The .alx file is moved by whichever of the two options runs first.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "BrickBreaker.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes WordMole)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox19.CheckState = CheckState.Checked) Then

            ' Repeats part of CheckBox21's work, with the same already-moved outcome when both
            ' boxes are checked.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*wordmole*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next


            ' The .alx file, shared with CheckBox21.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "WordMole.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes ApplicationCenter)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox29.CheckState = CheckState.Checked) Then

            ' A single exact name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_app_center.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next


        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes App Loader Wallpapers)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox25.CheckState = CheckState.Checked) Then

            ' Two exact names under this option. Neither uses a wildcard, so wallpaper files for
            ' other sizes stay in place.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_medialoader_backgrounds_360x480_t.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' Second exact name under this option.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_medialoader_360x480_t.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Extra Language Fonts)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox28.CheckState = CheckState.Checked) Then

            ' One exact font file. Other font files are not affected.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_font_latin_truetype.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Help)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox26.CheckState = CheckState.Checked) Then

            ' The word may appear anywhere in the name, so every .cod containing it is moved,
            ' whatever component it belongs to.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*help*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Event Log Viewer)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox34.CheckState = CheckState.Checked) Then

            ' A single exact name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_event_log_viewer_app.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes OTAUpgradeApp)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox27.CheckState = CheckState.Checked) Then

            ' A single exact name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_otaupgrade.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes PasswordKeeper)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox24.CheckState = CheckState.Checked) Then

            ' Word-anywhere match. Any .cod whose name contains this word is moved.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "*password*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The companion .alx, searched in myfolder.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "PasswordKeeper.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes SetupWizard)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox23.CheckState = CheckState.Checked) Then

            ' The first of two exact names under this option.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_setupwizard_app.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The image file is matched by its exact name, so image files for other variants stay
            ' in place.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_setupwizard_images_9500.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Bb PhoneBook)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox30.CheckState = CheckState.Checked) Then

            ' The first of two exact names under this option.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_addressbook_simapp.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next


            ' The second exact name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_simphonebook.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes TtyPlus)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox22.CheckState = CheckState.Checked) Then

            ' A single exact name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_phone_tty_enabler.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Vodafone Music, not present in some Bb10 AL's)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox32.CheckState = CheckState.Checked) Then

            ' The .cod and .alx share a base name but are searched in different folders, Java and
            ' myfolder.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "VodafoneMusic.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The .alx in myfolder.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "VodafoneMusic.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Voice Activated Dialing)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox35.CheckState = CheckState.Checked) Then

            ' A prefix pattern: every .cod whose name begins with this prefix is moved.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_vad*.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Voice Notes Recorder)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox33.CheckState = CheckState.Checked) Then

            ' A single exact name.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_voicenotesrecorder.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes VZNavigator)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox31.CheckState = CheckState.Checked) Then

            ' This option moves three files: the .cod, its .alx and one more .cod.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "VZNavigator.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The .alx in myfolder.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "VZNavigator.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' This file is moved under the same option although its name differs from the other
            ' two.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "SMSWakeup.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next
        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes MOD)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox38.CheckState = CheckState.Checked) Then

            ' An exact name. Case is ignored, so a lowercase mod.cod would also match.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "MOD.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

            ' The .alx in myfolder.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder, FileIO.SearchOption.SearchTopLevelOnly, "MOD.alx")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '--------------------------------------------------------------------------------------------------
        'Replacement Available: YES (Removes Ringtones)
        '--------------------------------------------------------------------------------------------------
        If (CheckBox36.CheckState = CheckState.Checked) Then

            ' A single exact name, so ringtone files for other variants stay in place.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(myfolder + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, "net_rim_bb_medialoader_ringtones_9500.cod")
                Dim myFileInfo As New FileInfo(foundFile)
                My.Computer.FileSystem.MoveFile(foundFile, myfolder + "\Java\RemovedFiles\" + myFileInfo.Name, True)
            Next

        End If
        '-------------------------------------------------------------------------------------------------------------------
        'End of files section

        '--------------------------------------------------------------------------------------------------
        'MMS Fix
        '--------------------------------------------------------------------------------------------------

        If (MMS.CheckState = CheckState.Checked) Then
            ' This uses the same restore, back up and download sequence as the Quick Launch
            ' blocks, applied to one file.
            Me.Invoke(New MethodInvoker(Sub() ToolStripStatusLabel1.Text = "Fixing MMS..."))
            ' Nothing happens unless the file is present in Java.
            If System.IO.File.Exists(myfolder + "\Java\" + "net_rim_bb_mms.cod") Then
                ' Returns a backup left by an earlier run, so the Move below has a free
                ' destination and RemovedFiles keeps the original.
                If System.IO.File.Exists(myfolder + "\Java\RemovedFiles\net_rim_bb_mms.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder + "\Java\RemovedFiles\net_rim_bb_mms.cod", myfolder + "\Java\net_rim_bb_mms.cod", True)
                End If

                ' Unlike the other blocks, the empty-folder branch shows a message box. MsgBox is
                ' called on the worker thread and blocks DoWork until it is dismissed.
                If (myfolder = "") Then
                    MsgBox("No .cods in the Java folder of your OS install.")
                Else
                    ' The original becomes the backup. File.Move throws if the name is already
                    ' taken, which the restore above prevents.
                    System.IO.File.Move(myfolder + "\Java\net_rim_bb_mms.cod", myfolder + "\Java\RemovedFiles\net_rim_bb_mms.cod")
                    System.IO.File.Delete(myfolder + "\Java\net_rim_bb_mms.cod")
                    ' The download needs a free destination, which the move provides. A failure
                    ' ends DoWork with Java lacking this file.
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/net_rim_bb_mms.cod", myfolder + "\Java\net_rim_bb_mms.cod")
                    ' Here the completion text is set inside the Else, after a successful
                    ' download, so it does not appear when the file was absent.
                    Me.Invoke(New MethodInvoker(Sub() ToolStripStatusLabel1.Text = "MMS has been fixed. "))
                End If
            End If
        End If

        '--------------------------------------------------------------------------------------------------
        'Lock Button Fix
        '--------------------------------------------------------------------------------------------------

        If (Lock.CheckState = CheckState.Checked) Then
            ' This runs the restore, back up and download sequence for a single file.
            Me.Invoke(New MethodInvoker(Sub() ToolStripStatusLabel1.Text = "Fixing .141 Lock Button..."))
            ' Gated on the file being present in Java.
            If System.IO.File.Exists(myfolder + "\Java\" + "net_rim_bb_ribbon_app.cod") Then
                ' Moves an earlier backup back into Java, overwriting last run's download and
                ' freeing the backup name.
                If System.IO.File.Exists(myfolder + "\Java\RemovedFiles\net_rim_bb_ribbon_app.cod") Then
                    My.Computer.FileSystem.MoveFile(myfolder + "\Java\RemovedFiles\net_rim_bb_ribbon_app.cod", myfolder + "\Java\net_rim_bb_ribbon_app.cod", True)
                End If


                If (myfolder = "") Then
                Else
                    ' Backs up the current file under its own name in RemovedFiles.
                    System.IO.File.Move(myfolder + "\Java\net_rim_bb_ribbon_app.cod", myfolder + "\Java\RemovedFiles\net_rim_bb_ribbon_app.cod")
                    System.IO.File.Delete(myfolder + "\Java\net_rim_bb_ribbon_app.cod")
                    ' This file is fetched from a different download location than the Quick
                    ' Launch files. As elsewhere, an existing destination or a failed download
                    ' throws.
                    My.Computer.Network.DownloadFile("http://www.downloads.example/bb/hybrid/148/net_rim_bb_ribbon_app.cod", myfolder + "\Java\net_rim_bb_ribbon_app.cod")
                End If


            End If

            ' Set outside the existence check, so it appears even when the file was not present.
            Me.Invoke(New MethodInvoker(Sub() ToolStripStatusLabel1.Text = "Lock Button has been fixed."))
        End If
        '--------------------------------------------------------------------------------------------------
        'Disable App Loader Updater by Deleting Vendor.xml if it exists.
        '--------------------------------------------------------------------------------------------------

        Me.Invoke(New MethodInvoker(Sub() ToolStripStatusLabel1.Text = "Deleting Vendor.xml if it exists..."))
        ' This step runs on every run, whatever the checkboxes say. The ElseIf chain deletes only
        ' the first Vendor.xml it finds, checking fixed locations on drives C through F in order.
        ' For example, if the file exists under both the C x86 path and the D path, only the C
        ' copy is deleted. On drive E the plain folder is checked before the x86 one, the reverse
        ' of C and D.
        If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Common Files\Research In Motion\AppLoader\Vendor.xml") = True Then

            ' Kill raises an error if the file cannot be deleted, such as when the process lacks
            ' write access to that folder. That error ends DoWork.
            Kill("C:\Program Files (x86)\Common Files\Research In Motion\AppLoader\Vendor.xml")

        ElseIf My.Computer.FileSystem.FileExists("C:\Program Files\Common Files\Research In Motion\AppLoader\Vendor.xml") = True Then

            ' Reached only when the x86 path on C had no file.
            Kill("C:\Program Files\Common Files\Research In Motion\AppLoader\Vendor.xml")
        ElseIf My.Computer.FileSystem.FileExists("D:\Program Files (x86)\Common Files\Research In Motion\AppLoader\Vendor.xml") = True Then

            ' Drive D is checked only after both C locations failed.
            Kill("D:\Program Files (x86)\Common Files\Research In Motion\AppLoader\Vendor.xml")

        ElseIf My.Computer.FileSystem.FileExists("D:\Program Files\Common Files\Research In Motion\AppLoader\Vendor.xml") = True Then

            ' The last D location.
            Kill("D:\Program Files\Common Files\Research In Motion\AppLoader\Vendor.xml")
        ElseIf My.Computer.FileSystem.FileExists("E:\Program Files\Common Files\Research In Motion\AppLoader\Vendor.xml") = True Then

            ' On E, the plain Program Files folder is checked first.
            Kill("E:\Program Files\Common Files\Research In Motion\AppLoader\Vendor.xml")
        ElseIf My.Computer.FileSystem.FileExists("E:\Program Files (x86)\Common Files\Research In Motion\AppLoader\Vendor.xml") = True Then

            ' The E x86 location is checked after the plain one.
            Kill("E:\Program Files (x86)\Common Files\Research In Motion\AppLoader\Vendor.xml")
        ElseIf My.Computer.FileSystem.FileExists("F:\Program Files\Common Files\Research In Motion\AppLoader\Vendor.xml") = True Then

            ' The last location checked. If none of the seven paths exists, nothing is deleted and
            ' no error occurs.
            Kill("F:\Program Files\Common Files\Research In Motion\AppLoader\Vendor.xml")

        End If


    End Sub

    ''' <summary>
    ''' Handles completion for both workers. BackgroundWorker raises this event on the thread that
    ''' started the worker, normally the UI thread, so the form can be changed here without Invoke.
    ''' It runs after a normal finish and after DoWork throws.
    ''' </summary>
    Private Sub ShrinkWorkers_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BrowseDirWorker1.RunWorkerCompleted, ShrinkDirWorker1.RunWorkerCompleted
        ' This undoes the wait cursor set at the start of DoWork. It is the only place the cursor
        ' is cleared.
        Me.UseWaitCursor = False
    End Sub
#End Region
End Class
