Partial Public Class Form1
    Inherits System.Windows.Forms.Form

''' <summary>
''' Handles a click on Putitback. For each ticked box, the files matching that box's patterns are
''' moved from Java\RemovedFiles\ (searched with all subfolders) back into Java\ under the image
''' root. The root is the current directory when ShrinkDir is Checked and
''' FolderBrowserDialog1.SelectedPath when it is Unchecked. An Indeterminate ShrinkDir matches
''' neither test, so nothing is moved and the status text keeps the message set below.
''' </summary>
Private Sub Putitback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Putitback.Click

        ' This runs before any file work. A final status is written only on the completed path and
        ' on the no-folder path of each branch.
        ToolStripStatusLabel1.Text = "Your OS is being put back..."
        ' CurrentFolder is assigned only in the Checked branch below and read only there. The
        ' Unchecked branch builds every path from its own SourceFolder variable instead.
        Dim CurrentFolder As String


        ' The root comes from the process working directory, so it follows where the tool was
        ' started from, which need not be the folder of the executable.
        If ShrinkDir.CheckState = CheckState.Checked Then
            ' Example: if the tool was started with working directory X:\img, every path in this
            ' branch begins X:\img\. The gate then tests X:\img\Java\RemovedFiles\, and restored
            ' files land in X:\img\Java\.
            CurrentFolder = My.Computer.FileSystem.CurrentDirectory

            ' Only RemovedFiles is tested. Java\ is its parent, so whenever this passes, the
            ' destination folder of every restoring move below exists.
            If My.Computer.FileSystem.DirectoryExists(CurrentFolder & "\Java\RemovedFiles\") Then

                ' ProgressBar.Value must stay between Minimum and Maximum. A bar left at 100 by an
                ' earlier click is set back to 0 so the 100 single steps below can run again.
                If ProgressBar1.Value >= 100 Then
                    ProgressBar1.Value = 0
                End If
                ' Minimum and Maximum are assigned on every click rather than taken from the
                ' designer, so the 100 steps of the loop below end exactly at Maximum.
                ProgressBar1.Minimum = 0
                ' With Maximum 100 and a start of 0, the last step of the loop sets Value to 100,
                ' the largest value this range allows.
                ProgressBar1.Maximum = 100
                ' The bar is filled from 0 to 100 here, before any file is moved, so it does not
                ' reflect how far the moves below have got.
                For i = 0 To 99
                    ' Pass i leaves Value at i + 1, so i = 0 gives 1 and i = 99 gives 100. The
                    ' loop variable is used only as a counter and is never read inside the body.
                    ProgressBar1.Value = ProgressBar1.Value + 1

                Next

                ' This is cleared again after the last box below has been handled.
                Me.UseWaitCursor = True

                ' Each box is independent and is tested in this fixed order. Any mix of boxes may
                ' be ticked, and none ticked still ends in the success message.
                If CheckBox1.CheckState = CheckState.Checked Then
                    ' Every loop below has this shape. GetFiles returns its list when called, so a
                    ' file moved by an earlier loop is not seen by a later one, and overlapping
                    ' patterns or boxes move each file only once. FileInfo.Name drops the
                    ' subfolder, so RemovedFiles\a\x.cod lands at Java\x.cod. With overwrite True,
                    ' a file of the same name already in Java\ is replaced, and same-named files
                    ' from two subfolders leave only the one moved last. If GetFiles or MoveFile
                    ' throws, the moves already made stay done and the remaining boxes are not
                    ' processed.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "CJK.alx")
                        ' The FileInfo is built only to read Name, which comes from the path
                        ' string alone, so building it does not need the file to exist. A file
                        ' that disappears after GetFiles fails at MoveFile, not here.
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        ' Worked path: with CurrentFolder X:\img, foundFile
                        ' X:\img\Java\RemovedFiles\set1\CJK.alx gives Name CJK.alx and destination
                        ' X:\img\Java\CJK.alx. Java\ lies outside the folder that GetFiles
                        ' searches, so a restored file never appears in a later loop's results.
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' An exact name with no wildcard matches only that file name, in any subfolder
                    ' and in any letter case. Several copies in different subfolders are all moved
                    ' onto the same Java\ name.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_tid_dynamic_transcoding_data_x_Johab.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Like the loop above, this exact name is listed only in this block in this
                    ' branch, so the file comes back only when CheckBox1 is ticked.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_tid_dynamic_transcoding_data_KSC5601.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Suffix patterns like this one match only names that end in the code right
                    ' before .cod, for example x_eu.cod, but not x_eu_y.cod.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_eu.cod")
                        ' Example: RemovedFiles\x_eu.cod moves to Java\x_eu.cod.
                        ' RemovedFiles\x_euro.cod is left alone, because its name does not end in
                        ' _eu right before .cod.
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' The suffix loops from here to the end of the block share the shape of the
                    ' *_eu.cod loop and differ only in the two-letter code. Each one is a separate
                    ' scan of the whole RemovedFiles tree.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_no.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Matching ignores letter case, so x_SV.cod is restored just like x_sv.cod.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_sv.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' A name can end in only one of this block's codes, so the suffix loops here
                    ' never compete for the same file. Each moves its own set.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_id.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' If a restored name already exists in Java\, the overwrite flag replaces it
                    ' without any prompt. The copy coming out of RemovedFiles therefore always
                    ' wins over the one already in Java\.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_nl.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' This is the last pattern of the CheckBox1 block. When the box is unticked,
                    ' none of these scans run, and the files they would match stay in
                    ' RemovedFiles.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_pl.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This block pairs a substring pattern with one exact file name. The exact name
                ' contains KR rather than the full word korean, so the substring pattern alone
                ' would not reach it.
                If CheckBox47.CheckState = CheckState.Checked Then
                    ' Wildcard matching on Windows ignores case, so this also takes names with
                    ' Korean or KOREAN in them.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*korean*.cod")
                        ' The Johab and KSC5601 names listed in the CheckBox1 block are not
                        ' matched here, since neither contains korean. They come back only when
                        ' CheckBox1 is ticked.
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' This is an exact name, so only a file with precisely this name in some
                    ' subfolder of RemovedFiles is moved.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_tid_dynamic_transcoding_data_EUC_KR.cod")
                        ' Every block in this branch moves into the same Java\ folder. Two boxes
                        ' that restore files of the same name therefore leave a single file there,
                        ' the one moved last.
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The substring loop runs first. A name such as x_german_de.cod is moved by it,
                ' and the *_de.cod scan that follows no longer lists that file.
                If CheckBox50.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*german*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_de.cod matches here. x_deu.cod and x_de_at.cod do not, because
                    ' the name must end in _de right before .cod.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_de.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This uses the same pairing as the block above: a substring pattern for the full
                ' word, then a suffix pattern for the short code, so either naming form is
                ' restored.
                If CheckBox49.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*greek*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example for the suffix loop: x_el.cod is moved, but x_hotel.cod is not,
                    ' since the character before el must be an underscore and there it is t.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_el.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' A file whose name contains hebrew and also ends in _he is moved by the first
                ' loop. The second loop's scan then runs after that move and does not list it.
                If CheckBox41.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*hebrew*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' The underscore anchors the code. x_he.cod is restored, but x_the.cod is not,
                    ' because its last three characters before .cod are the and not _he.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_he.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Six patterns run here in turn. Later loops see only the files that earlier ones
                ' left behind, so a name such as x_chinese_zh.cod is moved by the first loop and
                ' never reaches the *_zh.cod scan.
                If CheckBox51.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*chinese*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' This is a substring pattern, so any .cod whose name contains pinyin is
                    ' moved, whatever else the name says.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*pinyin*.cod")
                        ' With the pinyin substring, a name that also contains chinese has already
                        ' been moved by the loop above, so this scan lists only names that lack
                        ' that word.
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' This matches x_zh.cod but not x_zh_CN.cod, which is why each region form
                    ' below has its own loop.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_zh.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' The trailing * also takes longer names such as x_zh_CN_extra.cod, unlike the
                    ' plain *_zh.cod above.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_zh_CN*.cod")
                        ' Case is ignored, so this also takes x_zh_cn.cod. A name like
                        ' x_zh_CN_zh.cod matches both this pattern and *_zh.cod, and the earlier
                        ' *_zh.cod loop has already moved it.
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Each region loop works on its own. x_zh_TW.cod is left untouched by the CN
                    ' and HK scans and is restored only here.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_zh_TW*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' A name carrying two region tags, for example x_zh_TW_zh_HK.cod, is taken by
                    ' the TW loop, which runs first. This scan then does not see it.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_zh_HK*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Both naming forms are covered here: the full word anywhere in the name, or the
                ' short code as the final suffix before .cod.
                If CheckBox45.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*czech*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_cs.cod is moved. x_docs.cod is not, since the character before cs
                    ' must be an underscore and there it is o.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_cs.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If


                ' As in the other language blocks, the word loop runs first, and the suffix loop
                ' sees only what it left behind.
                If CheckBox48.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*hungarian*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_hu.cod matches. x_hu_new.cod does not, because _hu must sit right
                    ' before the extension.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_hu.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The two loops follow the same word-then-suffix order as most language blocks, so
                ' a name carrying both forms is moved once, by the word loop.
                If CheckBox44.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                    CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*turkish*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_tr.cod is restored. x_str.cod is not, since its last three
                    ' characters before .cod are str and not _tr.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_tr.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This is the broadest language pattern: gb anywhere in a .cod name. Blocks
                ' earlier in this sequence run first. When CheckBox51 is also ticked, a name like
                ' x_chinese_gb.cod is moved there, and this scan no longer sees it.
                If CheckBox2.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*gb*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Here the suffix loop runs before the word loop, the reverse of most blocks. The
                ' result is the same: each matching file is moved once, by whichever loop lists it
                ' first.
                If CheckBox43.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_af.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_afrikaans.cod and x_afrikaans_af.cod both match this pattern. The
                    ' second was already moved by the *_af.cod loop above, so only names without
                    ' that suffix remain for this scan.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*afrikaans*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Suffix first, then word, as in the block above. x_ar.cod is taken by the first
                ' loop and x_arabic.cod by the second. x_bar.cod matches neither.
                If CheckBox42.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_ar.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_arabic_ar.cod matches both patterns, so the first loop moves it
                    ' and this GetFiles returns a list without it.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*arabic*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If


                ' This box has a single substring pattern, so only .cod names containing the full
                ' word are restored. A name ending in a short code alone is not matched by this
                ' block.
                If CheckBox46.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*catalan*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The word loop runs first, then the _fr suffix loop. Because matching ignores
                ' case, names like X_FRENCH.cod or x_FR.cod are restored too.
                If CheckBox3.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*french*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_fr.cod matches. x_fra.cod does not, and neither does x_fr_ca.cod,
                    ' since _fr must be the last part before .cod.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_fr.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This is the same two-step pattern for another language: the full word anywhere
                ' in the name, then the short code as the final suffix.
                If CheckBox10.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*spanish*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_es.cod is moved. x_types.cod is not, since the character before
                    ' es there is p, not an underscore.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_es.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' A name containing the full word is moved by the first loop whatever its suffix.
                ' Only names without the word reach the two suffix loops that follow.
                If CheckBox4.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*portuguese*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' This does not match x_pt_br.cod, because the name must end in _pt right
                    ' before .cod. That form is taken by the next loop.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_pt.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' This exact suffix is needed because the *_pt.cod pattern above does not
                    ' cover _pt_br names.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_pt_br.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The word loop comes first, then a suffix loop for the code written in this
                ' block. A name ending in _du is restored here regardless of what else it
                ' contains.
                If CheckBox9.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*dutch*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_du.cod matches. x_edu.cod does not, because the character before
                    ' du must be an underscore.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_du.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The word loop comes first, then the _it suffix. A name carrying both is moved
                ' once, by the word loop.
                If CheckBox11.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*italian*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_it.cod is moved. x_kit.cod and x_it_old.cod are not: the first
                    ' lacks the underscore before it, and the second does not end in _it.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_it.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If


                ' The suffix loop comes before the word loop here. Any file matching both is
                ' already in Java\ after the first loop, and the second loop's fresh scan does not
                ' list it.
                If CheckBox37.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_ja.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*japanese*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The word loop comes first, then the _ru suffix. Case is ignored, so x_RU.cod
                ' also counts.
                If CheckBox39.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*russian*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_ru.cod matches. x_guru.cod does not, since its last three
                    ' characters before .cod are uru.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_ru.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This block matches a single exact name. The same block appears again further
                ' down in this branch, and by the time that second copy runs, this loop has
                ' already moved every match.
                If CheckBox52.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_smime.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Three exact names, each needing its own loop because an exact pattern matches
                ' only the whole name. net_rim_bb_docview.cod does not match
                ' net_rim_bb_docviewimage.cod.
                If CheckBox40.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_browser_plugin_docview.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_docview.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_docviewimage.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Four exact names. net_rim_bb_lbs.cod matches only that name and not
                ' net_rim_bb_lbs_api.cod, so each file has its own scan. The resource name is
                ' matched with its double underscore exactly as written.
                If BBMaps.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_gas.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_lbs_api.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_lbs.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_lbs_resource__en.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If


                ' This repeats the CheckBox52 block above with the same pattern. When the box is
                ' ticked, the earlier loop has already moved each match to Java\, so this GetFiles
                ' returns an empty list unless a new match appeared between the two scans.
                If CheckBox52.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_smime.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Two exact names. The resource file has a longer name that the first pattern does
                ' not cover, so it needs the second loop.
                If BBM.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_qm_peer.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_qm_peer_resource_en.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                End If
                ' This is the second copy of the CheckBox40 block. Its three scans run after the
                ' earlier copy has moved their files, so with the box ticked they find nothing
                ' left unless new matches appeared.
                If CheckBox40.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_browser_plugin_docview.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_docview.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_docviewimage.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This is the second copy of the BBMaps block, with the same four names. Like the
                ' repeated blocks above, it moves only files that the first copy did not already
                ' take.
                If BBMaps.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_gas.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_lbs_api.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_lbs.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_lbs_resource__en.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The .cod pattern and the .alx name are scanned separately because a pattern
                ' ending in .cod never matches a .alx file, whatever the rest of the name is.
                If CheckBox8.CheckState = CheckState.Checked Then
                    ' aim is matched anywhere in the name, so any .cod containing those letters is
                    ' moved with this box.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*aim*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' The .alx is matched by exact name, so only a file called aim.alx, in any
                    ' letter case and any subfolder, comes back with this box.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "aim.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' A substring .cod pattern plus one exact .alx name is the pairing used by the
                ' next several blocks. Case is ignored, so the .cod pattern also takes names that
                ' start with a capital letter, such as one sharing the .alx file's base name.
                If CheckBox5.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*google*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' The .cod loop above never reaches this .alx, since the extension differs.
                    ' Without this loop the file would stay in RemovedFiles.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "GoogleTalk.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This uses the same pairing: every .cod containing these three letters, then the
                ' exact .alx. A short substring like this also takes any other .cod whose name
                ' happens to contain those letters in a row.
                If CheckBox7.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*icq*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "icq.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The exact .alx name does not contain the substring the .cod loop looks for, so
                ' even apart from its extension it would not be matched there. It depends entirely
                ' on its own loop.
                If CheckBox6.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*msn*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "WindowsLiveMessenger.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The substring .cod loop runs, then the exact .alx loop. Both run even if the
                ' first finds nothing, so a RemovedFiles tree holding only the .alx still has it
                ' restored.
                If CheckBox12.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*yahoo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "YahooMessenger.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This uses the same pairing. The exact .alx name is matched whatever its letter
                ' case, so an all-lower-case copy is restored too.
                If CheckBox13.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*facebook*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "Facebook.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This uses the same pairing as the blocks above. If RemovedFiles holds the .alx
                ' in two subfolders, both are moved onto the same Java\ name, and only the one
                ' moved last remains.
                If CheckBox14.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*flickr*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "Flickr.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The four .cod patterns here are prefix patterns: the name must start with the
                ' given text. Example: DocsToGo_x.cod matches the first, but x_DocsToGo.cod
                ' matches none of them.
                If CheckBox16.CheckState = CheckState.Checked Then
                    ' This box also restores SheetToGo, SlideshowToGo and WordToGo. With it
                    ' ticked, the CheckBox18, CheckBox17 and CheckBox15 loops further down find
                    ' nothing left to move.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "DocsToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "SheetToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "SlideshowToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "WordToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' The .alx file is matched by exact name, unlike the wildcard .cod patterns
                    ' above it.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "DocumentsToGo47.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This block restores only .cod files with this prefix and no .alx. Ticking it
                ' without CheckBox16 leaves DocumentsToGo47.alx in RemovedFiles.
                If CheckBox18.CheckState = CheckState.Checked Then
                    ' This repeats a pattern from the CheckBox16 block. It moves files only when
                    ' CheckBox16 is unticked or when new matches appeared since that loop ran.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "SheetToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' A single prefix pattern; this block restores nothing else. With CheckBox16 also
                ' ticked, it runs second and finds the files already gone.
                If CheckBox17.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "SlideshowToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This is the last of the three single-prefix blocks. Their order does not change
                ' the result, because no name can start with two of these prefixes at once.
                If CheckBox15.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "WordToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Four scans run here: two substring .cod patterns and two exact .alx names. Each
                ' .alx is restored only by its own exact-name loop.
                If CheckBox21.CheckState = CheckState.Checked Then
                    ' This box restores both the wordmole and the brickbreaker files. With it
                    ' ticked, the CheckBox20 and CheckBox19 loops find nothing left to move.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*wordmole*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "WordMole.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*brickbreaker*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "BrickBreaker.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next


                End If

                ' Ticking only this box restores the brickbreaker .cod files and BrickBreaker.alx,
                ' but leaves the wordmole files in RemovedFiles.
                If CheckBox20.CheckState = CheckState.Checked Then
                    ' This is the same pattern pair as in the CheckBox21 block, so it covers
                    ' brickbreaker on its own when CheckBox21 is unticked.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*brickbreaker*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "BrickBreaker.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next


                End If

                ' Ticking only this box restores the wordmole files and leaves the brickbreaker
                ' ones where they are.
                If CheckBox19.CheckState = CheckState.Checked Then
                    ' This is the same pattern pair as in the CheckBox21 block, so it covers
                    ' wordmole on its own when CheckBox21 is unticked.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*wordmole*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "WordMole.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                End If

                ' A single exact name. A file whose name only begins the same way is not matched.
                If CheckBox29.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_app_center.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Two exact names that differ only by the word backgrounds. Each needs its own
                ' loop, because neither pattern has a wildcard.
                If CheckBox25.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_medialoader_backgrounds_360x480_t.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_medialoader_360x480_t.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' One exact .cod name and no .alx, so this box affects only that file.
                If CheckBox28.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_font_latin_truetype.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                End If
                ' Because this substring is short and common, names matched here may also be
                ' listed by other boxes. Whichever ticked block runs first moves them, and this
                ' block, running late, sees only what is left.
                If CheckBox26.CheckState = CheckState.Checked Then
                    ' help is matched anywhere in the name, so every .cod containing it is
                    ' restored, not only one specific file.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*help*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)

                    Next

                End If
                ' An exact name in a single loop; no .alx is restored with it.
                If CheckBox34.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_event_log_viewer_app.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' An exact name and a single scan, so only a file of precisely this name, in any
                ' letter case, is moved.
                If CheckBox27.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_otaupgrade.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                End If

                ' The .alx name contains the same word with a capital P, which the
                ' case-insensitive match would accept, but its extension keeps it out of the .cod
                ' loop. It needs the exact-name loop below.
                If CheckBox24.CheckState = CheckState.Checked Then
                    ' password is matched anywhere in the name, so any .cod containing it comes
                    ' back with this box.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*password*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "PasswordKeeper.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Two exact names. The second is a longer, distinct name, so the first pattern
                ' does not reach it and it has its own scan.
                If CheckBox23.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_setupwizard_app.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_setupwizard_images_9500.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Two exact names with no shared wildcard, each scanned on its own.
                If CheckBox30.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_addressbook_simapp.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_simphonebook.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' One exact name. No other block in this branch restores this file.
                If CheckBox22.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_phone_tty_enabler.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The same base name appears with two extensions. The .cod and .alx are separate
                ' exact patterns, because a pattern with an extension matches only that extension.
                If CheckBox32.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "VodafoneMusic.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "VodafoneMusic.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Every .cod starting with net_rim_vad comes back, however long the rest of the
                ' name is. A name with those letters in the middle is not matched.
                If CheckBox35.CheckState = CheckState.Checked Then
                    ' The trailing * takes every .cod whose name starts with net_rim_vad.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_vad*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' One exact name and a single scan.
                If CheckBox33.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_voicenotesrecorder.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Three exact names: a .cod and a .alx sharing a base name, and a third .cod with
                ' a different name that this box also restores.
                If CheckBox31.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "VZNavigator.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "VZNavigator.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "SMSWakeup.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Exact names with a three-letter base. Matching ignores case, so mod.cod or
                ' Mod.alx are moved as well, but longer names like MOD2.cod are not.
                If CheckBox38.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "MOD.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "MOD.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If


                ' This is the last box of the branch. Its single exact-name loop is the final file
                ' work before the wait cursor is cleared.
                If CheckBox36.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        CurrentFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_medialoader_ringtones_9500.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, CurrentFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This is reset before the modal message box, which blocks the handler until OK is
                ' pressed. The status label below changes only after that.
                Me.UseWaitCursor = False
                ' This is reached whether or not any box was ticked or any file matched. The
                ' message confirms only that every ticked block ran without throwing.
                MsgBox("Your OS has been put back.", MsgBoxStyle.OkOnly)
                ' This is the completed-path status. It replaces the "being put back" text set at
                ' the start.
                Me.ToolStripStatusLabel1.Text = "Your OS has been put back. Launch Loader/Desktop Manager to update to your phone."

            Else
                ' This is reached when RemovedFiles is missing under the root. No file is touched,
                ' and the bar keeps the value it had.
                MsgBox("No RemovedFiles folder to restore.", MsgBoxStyle.OkOnly)
                ' In this path the wait cursor was never turned on and the bar was not touched, so
                ' the status label is the only state left to update.
                Me.ToolStripStatusLabel1.Text = "No RemovedFiles folder to restore."

            End If

        End If


        ' This is a separate test rather than an Else, so an Indeterminate ShrinkDir runs neither
        ' branch. The dialog is not shown here; the root is whatever path FolderBrowserDialog1
        ' holds at this moment.
        If ShrinkDir.CheckState = CheckState.Unchecked Then
            ' SelectedPath is read once into SourceFolder, and every path in this branch is built
            ' from it. Whatever the dialog last held decides where the gate looks and where files
            ' land.
            Dim SourceFolder As String = FolderBrowserDialog1.SelectedPath

            ' This uses the same gate as the current-folder branch. Java\ under the chosen folder
            ' is the destination and is the parent of what is tested.
            If My.Computer.FileSystem.DirectoryExists(SourceFolder & "\Java\RemovedFiles\") Then

                ' This uses the same range rule as the other branch: Value must stay within
                ' Minimum and Maximum, so a full bar is reset first.
                If ProgressBar1.Value >= 100 Then
                    ' Both branches share ProgressBar1, so a full bar left by an earlier click in
                    ' either branch is reset here before the loop.
                    ProgressBar1.Value = 0
                End If
                ' The range is set the same way as in the Checked branch, so from 0 the loop below
                ' ends at exactly 100.
                ProgressBar1.Minimum = 0
                ' With this Maximum, the hundredth step lands on the upper bound and goes no
                ' further.
                ProgressBar1.Maximum = 100
                ' The bar reaches 100 before any move. With many boxes ticked, it already shows
                ' full while the moves run.
                For i = 0 To 99
                    ' Pass i sets Value to i + 1, ending at 100 when i is 99.
                    ProgressBar1.Value = ProgressBar1.Value + 1

                Next

                ' This is cleared again after the last box below has been handled.
                Me.UseWaitCursor = True

                ' The restoring moves here run against SourceFolder and follow the same rules as
                ' the loops in the current-folder branch. GetFiles is called fresh for each
                ' pattern, names are flattened into Java\, and existing files are overwritten.
                If CheckBox1.CheckState = CheckState.Checked Then
                    ' This block lists the same three exact names and six suffix patterns as the
                    ' CheckBox1 block of the current-folder branch, resolved under SourceFolder
                    ' instead.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "CJK.alx")
                        ' Worked path: SourceFolder Y:\img and foundFile
                        ' Y:\img\Java\RemovedFiles\a\CJK.alx give the destination
                        ' Y:\img\Java\CJK.alx. The subfolder a is dropped.
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' An exact name matches in every subfolder of RemovedFiles, so copies in two
                    ' subfolders both move to one Java\ name, and the later move overwrites the
                    ' earlier.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_tid_dynamic_transcoding_data_x_Johab.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' This exact name is listed only in this block of this branch, so it returns
                    ' only when CheckBox1 is ticked.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_tid_dynamic_transcoding_data_KSC5601.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_eu.cod moves to Java\x_eu.cod. x_europe.cod stays, since its name
                    ' does not end in _eu before .cod.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_eu.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_no.cod is restored. x_nord.cod is not, because _no must come
                    ' right before the extension.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_no.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Case is ignored here as well, so x_SV.cod and x_sv.cod are both restored.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_sv.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_id.cod matches. x_void.cod does not, since the character before
                    ' id is o, not an underscore.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_id.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' No name can end in two of this block's codes, so each suffix loop here moves
                    ' a separate set of files.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_nl.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' This is the final scan of the block. With CheckBox1 unticked, none of these
                    ' scans run.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_pl.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The word loop runs, then one exact name. The exact name holds KR rather than the
                ' full word, so only its own loop reaches it.
                If CheckBox47.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*korean*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' The two transcoding names from the CheckBox1 block are not matched here,
                    ' since neither contains the word korean.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_tid_dynamic_transcoding_data_EUC_KR.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The word loop runs first. A name with both the word and the _de suffix is moved
                ' by it and is missing from the next scan.
                If CheckBox50.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*german*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_de.cod matches. x_code.cod does not, because the character before
                    ' de is o.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_de.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This is the same word-then-suffix pairing for another language: the word
                ' anywhere in the name, or the code at the end.
                If CheckBox49.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*greek*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_el.cod is restored. x_model.cod is not, since its last three
                    ' characters before .cod are del.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_el.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The word loop comes first, then the _he suffix. A file matching both is moved
                ' once, by the word loop.
                If CheckBox41.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*hebrew*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_he.cod matches. x_the.cod does not, because the underscore must
                    ' sit directly before he.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_he.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The six patterns of this block run in order, and each scan sees only what
                ' earlier loops left. A name like x_chinese_zh.cod is moved by the first loop.
                If CheckBox51.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*chinese*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' A name that contains pinyin and also chinese was already moved by the loop
                    ' above, so this scan lists only names without that word.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*pinyin*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_zh.cod matches. x_zh_CN.cod does not, since it ends in CN, not
                    ' zh.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_zh.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' *_zh.cod above misses region forms like x_zh_TW.cod, so each region needs a
                    ' pattern of its own.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_zh_CN*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' This region loop is independent of the CN and HK loops. A name like
                    ' x_zh_TW.cod is restored only here.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_zh_TW*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' The trailing * means x_zh_HK_extra.cod is taken too. A name with both TW and
                    ' HK tags was already moved by the TW loop above.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_zh_HK*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next


                End If

                ' The word loop comes first, then the _cs suffix, so a name with both forms is
                ' moved by the first.
                If CheckBox45.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*czech*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_cs.cod is moved. x_docs.cod stays, because its last three
                    ' characters before .cod are ocs.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_cs.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next


                End If


                ' This is the same pairing: the word anywhere in the name, then the code as the
                ' final suffix.
                If CheckBox48.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*hungarian*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_hu.cod matches. x_hu_old.cod does not, since _hu is not the last
                    ' part before .cod.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_hu.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next


                End If

                ' The word loop comes first, then the _tr suffix. A name carrying both is moved
                ' once.
                If CheckBox44.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*turkish*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_tr.cod is restored. x_str.cod is not, since the character before
                    ' tr there is s.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_tr.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Earlier blocks in this branch run before this one. With CheckBox51 also ticked,
                ' a name such as x_chinese_gb.cod is already moved and is not listed here.
                If CheckBox2.CheckState = CheckState.Checked Then
                    ' gb is matched anywhere in the name here too, not only as a suffix.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*gb*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The suffix loop runs before the word loop in this block. Any file matching both
                ' is moved by the suffix loop.
                If CheckBox43.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_af.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' By the time this scan runs, names ending in _af have already been moved, so
                    ' only word-only names remain to match.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*afrikaans*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next


                End If

                ' The suffix loop comes first, then the word loop. x_ar.cod goes with the first
                ' loop, and x_arabic.cod with the second.
                If CheckBox42.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_ar.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_arabic_ar.cod was already moved by the suffix loop, so this scan
                    ' does not list it.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*arabic*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next


                End If


                ' This is a single substring pattern with no suffix loop, so only .cod names
                ' containing the full word are restored by this box.
                If CheckBox46.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*catalan*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The word loop runs first, then the _fr suffix. Case is ignored for both.
                If CheckBox3.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*french*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_fr.cod matches. x_fr_ca.cod does not, since _fr is not the final
                    ' part before .cod.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_fr.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next


                End If

                ' The word loop comes first, then the _es suffix. A name with both is moved by the
                ' word loop.
                If CheckBox10.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*spanish*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_es.cod is moved. x_types.cod is not, because the character before
                    ' es is p.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_es.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next


                End If

                ' Three loops run here. A name containing the full word is moved by the first
                ' whatever its suffix, so the suffix loops see only names without the word.
                If CheckBox4.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*portuguese*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_pt.cod matches. x_opt.cod does not, since the character before pt
                    ' must be an underscore.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_pt.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' *_pt.cod above does not take names ending _pt_br, so this loop is needed for
                    ' them.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_pt_br.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The word loop runs first, then a suffix loop for the code written here. A name
                ' ending in _du comes back regardless of the rest of its name.
                If CheckBox9.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*dutch*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_du.cod matches. x_edu.cod does not, since its last three
                    ' characters before .cod are edu.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_du.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next


                End If

                ' The word loop comes first, then the _it suffix. A name with both forms is moved
                ' once.
                If CheckBox11.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*italian*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_it.cod is restored. x_kit.cod is not, and x_it_old.cod is not
                    ' either.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_it.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The suffix loop runs before the word loop here. A file matching both is in Java\
                ' before the second scan runs.
                If CheckBox37.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_ja.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Only names without the _ja ending can still be listed by this scan, since
                    ' those with it were moved just above.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*japanese*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The word loop comes first, then the _ru suffix. Case is ignored, so x_RU.cod
                ' counts.
                If CheckBox39.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*russian*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' Example: x_ru.cod matches. x_guru.cod does not, since the character before
                    ' ru is u.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*_ru.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' In this branch this block appears once. BBM, CheckBox40 and BBMaps that follow
                ' also appear once each. The current-folder branch repeats some of these blocks,
                ' but a repeated pass finds nothing left, so both branches move the same set of
                ' files.
                If CheckBox52.CheckState = CheckState.Checked Then
                    ' This moves the file from RemovedFiles into Java\, the same direction as the
                    ' other restoring loops in this branch.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_smime.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If


                ' Two exact names. The longer resource name is not matched by the first pattern,
                ' so it needs the second loop.
                If BBM.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_qm_peer.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_qm_peer_resource_en.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                End If

                ' Three exact names, each matching only the whole name. net_rim_bb_docview.cod
                ' does not take the docviewimage file.
                If CheckBox40.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_browser_plugin_docview.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_docview.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_docviewimage.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Four exact names, each in its own loop. The double underscore in the resource
                ' name must match exactly.
                If BBMaps.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_gas.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_lbs_api.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_lbs.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_lbs_resource__en.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The substring .cod loop also takes any other .cod whose name contains these
                ' three letters in a row. The .alx follows in its own exact-name loop.
                If CheckBox8.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*aim*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' A .cod pattern cannot match a .alx file, so the .alx needs this separate
                    ' exact-name scan.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "aim.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Case is ignored, so the .cod substring also matches names that start with a
                ' capital letter.
                If CheckBox5.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*google*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    ' The .alx is matched by exact name only. A differently named .alx in
                    ' RemovedFiles stays where it is.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "GoogleTalk.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The substring .cod loop runs, then the exact .alx loop. Both run even when the
                ' first finds nothing.
                If CheckBox7.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*icq*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "icq.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The .alx name here does not contain the .cod loop's substring, so it is restored
                ' only by the exact-name loop below.
                If CheckBox6.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*msn*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "WindowsLiveMessenger.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This uses the same substring-plus-.alx pairing. The .alx has a different
                ' extension from the .cod pattern, so it needs its own scan.
                If CheckBox12.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*yahoo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "YahooMessenger.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The exact .alx name is matched in any letter case, so a lower-case copy is
                ' restored too.
                If CheckBox13.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*facebook*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "Facebook.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' If the .alx sits in two subfolders of RemovedFiles, both are moved onto one
                ' Java\ name, and the later move replaces the earlier.
                If CheckBox14.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*flickr*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "Flickr.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' These are prefix patterns: DocsToGo_x.cod matches the first one, but
                ' x_DocsToGo.cod matches none.
                If CheckBox16.CheckState = CheckState.Checked Then
                    ' This box also restores SheetToGo, SlideshowToGo and WordToGo, so the
                    ' CheckBox18, CheckBox17 and CheckBox15 loops below then find nothing.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "DocsToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "SheetToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "SlideshowToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "WordToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "DocumentsToGo47.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This restores only the .cod files with this prefix. The .alx comes back only
                ' through the CheckBox16 block.
                If CheckBox18.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "SheetToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' A single prefix pattern. With CheckBox16 ticked, this scan runs after that block
                ' has already moved its files.
                If CheckBox17.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "SlideshowToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' No name can start with two of these three prefixes, so the order of these
                ' single-prefix blocks does not change which files end up in Java\.
                If CheckBox15.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "WordToGo*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Four scans run here: two substring .cod patterns and two exact .alx names. Each
                ' .alx is restored only by its exact-name loop.
                If CheckBox21.CheckState = CheckState.Checked Then
                    ' This box restores both the wordmole and the brickbreaker files, so the
                    ' CheckBox20 and CheckBox19 loops below then find nothing.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*wordmole*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "WordMole.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*brickbreaker*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "BrickBreaker.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next


                End If

                ' Ticking only this box restores the brickbreaker .cod files and BrickBreaker.alx,
                ' and leaves the wordmole files in RemovedFiles.
                If CheckBox20.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                       SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*brickbreaker*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "BrickBreaker.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next


                End If

                ' Ticking only this box restores the wordmole files and leaves the brickbreaker
                ' files in RemovedFiles.
                If CheckBox19.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*wordmole*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "WordMole.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                End If

                ' A single exact name. A longer name that starts the same way is not matched.
                If CheckBox29.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_app_center.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Two exact names that differ only by one word, each with its own loop since
                ' neither pattern has a wildcard.
                If CheckBox25.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_medialoader_backgrounds_360x480_t.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_medialoader_360x480_t.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' One exact .cod name and no .alx, so only that file is affected.
                If CheckBox28.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_font_latin_truetype.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                End If
                ' This block runs late in the branch, so names containing help that an earlier
                ' ticked box also matched have already been moved there.
                If CheckBox26.CheckState = CheckState.Checked Then
                    ' help is matched anywhere in the name, so every .cod containing it is moved.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*help*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)

                    Next

                End If
                ' An exact name with a single loop; nothing else is restored with it.
                If CheckBox34.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_event_log_viewer_app.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' An exact name and one scan, so only a file of precisely this name, in any letter
                ' case, is moved.
                If CheckBox27.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_otaupgrade.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                End If

                ' The .alx contains the same word with a capital P, but its extension keeps it out
                ' of the .cod loop, so the exact-name loop below handles it.
                If CheckBox24.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*password*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "PasswordKeeper.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Two exact names. The second is longer and distinct, so the first pattern does
                ' not reach it.
                If CheckBox23.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_setupwizard_app.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_setupwizard_images_9500.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Two exact names with no wildcard, each in its own scan.
                If CheckBox30.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_addressbook_simapp.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_simphonebook.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' One exact name. No other block in this branch restores this file.
                If CheckBox22.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_phone_tty_enabler.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' The same base name appears with two extensions. A pattern with an extension
                ' matches only that extension, so each file has its own loop.
                If CheckBox32.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "VodafoneMusic.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "VodafoneMusic.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Prefix pattern: every .cod whose name starts with net_rim_vad is moved, however
                ' long the rest is.
                If CheckBox35.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_vad*.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' One exact name and a single scan.
                If CheckBox33.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_voicenotesrecorder.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Three exact names: a .cod and a .alx sharing a base name, plus a third .cod with
                ' a different name.
                If CheckBox31.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "VZNavigator.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "VZNavigator.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "SMSWakeup.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' Matching ignores case, so mod.cod and Mod.alx are moved, but a longer name such
                ' as MOD2.cod is not.
                If CheckBox38.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "MOD.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "MOD.alx")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If


                ' This is the last box of the branch. Its loop is the final file work before the
                ' wait cursor is cleared.
                If CheckBox36.CheckState = CheckState.Checked Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        SourceFolder & "\Java\RemovedFiles\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "net_rim_bb_medialoader_ringtones_9500.cod")
                        Dim maparray As New System.IO.FileInfo(foundFile)
                        My.Computer.FileSystem.MoveFile(foundFile, SourceFolder & "\Java\" & maparray.Name, True)
                    Next

                End If

                ' This is reset before the modal message box. The status label is updated only
                ' after OK is pressed.
                Me.UseWaitCursor = False
                ' This message is shown even when no box was ticked or nothing matched. It means
                ' only that every ticked block ran without throwing.
                MsgBox("Your OS has been put back.", MsgBoxStyle.OkOnly)
                ' This is the same completed-path status as the other branch, replacing the "being
                ' put back" text set at the start.
                Me.ToolStripStatusLabel1.Text = "Your OS has been put back. Launch Loader/Desktop Manager to update to your phone."

            Else
                ' This is reached when the chosen folder has no Java\RemovedFiles\. Nothing is
                ' moved, and the bar keeps its value.
                MsgBox("No RemovedFiles folder to restore.", MsgBoxStyle.OkOnly)
                ' In this path the wait cursor was never set and the bar was not touched, so only
                ' the status label changes.
                Me.ToolStripStatusLabel1.Text = "No RemovedFiles folder to restore."
            End If
        End If


    End Sub
End Class
