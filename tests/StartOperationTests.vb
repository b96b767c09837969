Imports PureComponents.EntrySet.Lists

Public Class StartOperationTests
    ''' <summary>
    ''' Builds a shown screen on the Files tab, browses the tree to the folder and selects every
    ''' listed file, so a test only has to pick options and start.
    ''' </summary>
    Private Shared Function FilesScreen(ByVal folder As String) As MainScreen
        Dim screen As MainScreen = NewShownScreen()
        Browse(screen.DirectoriesTreeList, folder)
        ClickLink(screen.btnSelectAll)
        Return screen
    End Function

    ''' <summary>
    ''' Builds a shown screen on the Directories tab (index 1) and browses the directories list to
    ''' the container. No files are selected here, because that tab works on each subfolder's files.
    ''' </summary>
    Private Shared Function DirectoriesScreen(ByVal container As String) As MainScreen
        Dim screen As MainScreen = NewShownScreen()
        screen.Tabs.SelectedIndex = 1
        Browse(screen.DirectoriesList, container)
        Return screen
    End Function

    ''' <summary>
    ''' Creates a container with two subfolders: pics holds a.jpg and b.jpg, and docs holds c.txt.
    ''' That gives 3 files in 2 directories, and docs sorts before pics, which the counter tests
    ''' rely on.
    ''' </summary>
    Private Shared Function Container() As String
        Dim folder As String = NewFolder()
        Directory.CreateDirectory(Path.Combine(folder, "pics"))
        File.WriteAllText(Path.Combine(folder, "pics", "a.jpg"), "a")
        File.WriteAllText(Path.Combine(folder, "pics", "b.jpg"), "b")
        Directory.CreateDirectory(Path.Combine(folder, "docs"))
        File.WriteAllText(Path.Combine(folder, "docs", "c.txt"), "c")
        Return folder
    End Function

    <Fact>
    Sub RenameUsingNumbersNumbersTheCheckedFiles()
        Dim folder As String = NewFolder("photo.jpg", "x.jpg", "y.png")
        Using screen As MainScreen = FilesScreen(folder)
            ' Unchecks the last list item. The expected result shows that this is y.png, so only
            ' the two jpg files are numbered.
            screen.FilesList.Items.Cast(Of MultiListItem).Last().CheckState = CheckState.Unchecked
            StartAndWait(screen)
            Assert.StartsWith("Finshed Successfuly :)", screen.CurrentOperation.Text)
            Assert.Contains("Total changed files: 2 Files.", screen.CurrentOperation.Text)
            ' The two checked files become 1.jpg and 2.jpg and keep their extensions. The
            ' unchecked y.png keeps its name.
            Assert.Equal({"1.jpg", "2.jpg", "y.png"}, FilesIn(folder))
        End Using
    End Sub

    <Fact>
    Sub SameLengthNumbersArePaddedToTheWidthOfTheHighest()
        ' Ten files f0 to f9 get the numbers 1 to 10. The highest number, 10, has two digits, so
        ' the same-length option pads every number to two digits: 1 becomes img_01_a.txt and 10
        ' becomes img_10_a.txt.
        Dim folder As String = NewFolder(Enumerable.Range(0, 10).Select(Function(i) "f" & i & ".txt").ToArray())
        Using screen As MainScreen = FilesScreen(folder)
            screen.chkUseSameLength.Checked = True
            screen.chkAddTextBefore.Checked = True
            screen.txtTextBeforeNumber.Text = "img_"
            screen.chkAddTextAfter.Checked = True
            screen.txtTextAfterNumber.Text = "_a"
            StartAndWait(screen)
            Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) "img_" & i.ToString("00") & "_a.txt").ToArray(), FilesIn(folder))
        End Using
    End Sub

    <Fact>
    Sub ReplaceChangesTheTextInTheBaseNames()
        ' Replacing "a" with "b" turns a_a.txt into b_b.txt. A.txt is left alone, which shows the
        ' match is case-sensitive, and that unchanged file is why the finish message reports
        ' unchanged files.
        Dim folder As String = NewFolder("a_a.txt", "A.txt")
        Using screen As MainScreen = FilesScreen(folder)
            screen.rdioReplaceOption.Checked = True
            screen.txtReplaceText.Text = "a"
            screen.txtReplceByText.Text = "b"
            StartAndWait(screen)
            Assert.Equal({"A.txt", "b_b.txt"}, FilesIn(folder))
            Assert.Contains("some files have not been changed", screen.CurrentOperation.Text)
        End Using
    End Sub

    <Fact>
    Sub ChangeExtensionRenamesAndJoinsTheFilterAfterClose()
        Dim folder As String = NewFolder("a.txt", "b.txt")
        Using screen As MainScreen = FilesScreen(folder)
            screen.rdioDontRename.Checked = True
            screen.chkChangeFileExtension.Checked = True
            ' The new extension is typed with a wildcard, as "*.png", yet the files end up as
            ' a.png and b.png.
            screen.txtNewExtension.Text = "*.png"
            StartAndWait(screen)
            Assert.Equal({"a.png", "b.png"}, FilesIn(folder))
            ' Closing the finished run hides the progress panel, adds ".png" to the extension
            ' filter source, and refreshes the file list so it shows the renamed files.
            screen.btnCancel.PerformClick()
            Assert.False(screen.ProgressPanel.Visible)
            Assert.Contains(".png", CType(screen.cmbExtensionsList.DataSource, ArrayList).Cast(Of String))
            Assert.Equal({"a.png", "b.png"}, Listed(screen))
        End Using
    End Sub

    <Fact>
    Sub CopyToKeepsOrOverwritesExistingTargets()
        Dim folder As String = NewFolder("a.txt", "b.txt")
        Dim target As String = NewFolder()
        ' The target already holds an a.txt whose content is "old", so the first copy has a file
        ' to keep and the second has one to overwrite.
        File.WriteAllText(Path.Combine(target, "a.txt"), "old")
        Using screen As MainScreen = FilesScreen(folder)
            screen.rdioDontRename.Checked = True
            screen.txtCopyPath.Text = target
            screen.rdioCopyFilesTo.Checked = True
            StartAndWait(screen)
            Assert.Equal({"a.txt", "b.txt"}, FilesIn(folder))
            Assert.Equal("old", File.ReadAllText(Path.Combine(target, "a.txt")))
            ' The copied b.txt holds its own name as content, which is what the overwrite check
            ' below expects of a.txt.
            Assert.Equal("b.txt", File.ReadAllText(Path.Combine(target, "b.txt")))
            Assert.Contains("some files have not been changed", screen.CurrentOperation.Text)
            ' The run is closed and the files are selected again before the second start. This
            ' time overwriting is on, so the stale "old" content is replaced.
            screen.btnCancel.PerformClick()
            ClickLink(screen.btnSelectAll)
            screen.chkOverExisitingFiles.Checked = True
            StartAndWait(screen)
            Assert.Equal("a.txt", File.ReadAllText(Path.Combine(target, "a.txt")))
        End Using
    End Sub

    <Fact>
    Sub CopyToAsksForTheFolderWhileThePathIsEmpty()
        Using screen As MainScreen = NewShownScreen()
            ' Checking Copy-to while the path is empty opens a dialog. RunUntil keeps the UI
            ' running until a caption has been recorded.
            RunUntil(Sub() screen.rdioCopyFilesTo.Checked = True, Function() DialogCaptions.Count > 0)
            Assert.True(screen.txtCopyPath.Enabled AndAlso screen.btnSelectCopyPath.Enabled AndAlso screen.chkOverExisitingFiles.Enabled)
            RunUntil(Sub() screen.btnSelectCopyPath.PerformClick(), Function() DialogCaptions.Count > 0)
            ' The path is still empty after the dialog, so no folder was taken from it.
            Assert.Equal("", screen.txtCopyPath.Text)
        End Using
    End Sub

    <Fact>
    Sub ReadOnlyIsSetAndRemovedOnDisk()
        Dim folder As String = NewFolder("a.txt", "b.txt")
        Using screen As MainScreen = FilesScreen(folder)
            screen.rdioDontRename.Checked = True
            ' Sets all three attributes together. No dialog may appear, which shows they are
            ' applied without complaint.
            screen.rdioReadOnlySet.Checked = True
            screen.rdioHiddenSet.Checked = True
            screen.rdioArchiveSet.Checked = True
            StartAndWait(screen)
            Assert.Empty(DialogCaptions)
            Assert.True(New FileInfo(Path.Combine(folder, "a.txt")).IsReadOnly)
            screen.btnCancel.PerformClick()
            ClickLink(screen.btnSelectAll)
            ' The second pass removes the same attributes from the same files, and read-only must
            ' really be cleared on disk.
            screen.rdioReadOnlyRemove.Checked = True
            screen.rdioHiddenRemove.Checked = True
            screen.RdioArchiveRemove.Checked = True
            StartAndWait(screen)
            Assert.Empty(DialogCaptions)
            Assert.False(New FileInfo(Path.Combine(folder, "b.txt")).IsReadOnly)
        End Using
    End Sub

    <Fact>
    Sub TheDirectoriesTabNumbersTheFilesOfEachSubfolder()
        Dim folder As String = Container()
        Using screen As MainScreen = DirectoriesScreen(folder)
            Dim paintedOnTheWorker As Boolean = False
            ' A progress bar invalidated from a thread that needs Invoke would set the flag. The
            ' assertion below therefore requires every progress update to reach the bars on the UI
            ' thread.
            For Each bar As Control In {screen.DirectoryProgressBar, screen.FilesProgressBar}
                AddHandler bar.Invalidated, Sub() If bar.InvokeRequired Then paintedOnTheWorker = True
            Next
            StartAndWait(screen)
            Assert.False(paintedOnTheWorker)
            ' Without the shared counter, each subfolder is numbered from 1. That gives 1.txt in
            ' docs, and 1.jpg and 2.jpg in pics.
            Assert.Contains("Total changed files: 3 Files, in 2 Directory.", screen.CurrentOperation.Text)
            Assert.Equal({"1.txt"}, FilesIn(Path.Combine(folder, "docs")))
            Assert.Equal({"1.jpg", "2.jpg"}, FilesIn(Path.Combine(folder, "pics")))
        End Using
    End Sub

    <Fact>
    Sub TheSameCounterAndFolderRenameNumberAcrossFoldersInSortedOrder()
        Dim folder As String = Container()
        Using screen As MainScreen = DirectoriesScreen(folder)
            ' The shared counter carries numbers across folders in sorted order, and folders are
            ' renamed too. docs becomes 1 and holds 1.txt; pics becomes 2 and holds 2.jpg and
            ' 3.jpg.
            screen.chkUseSameCounter.Checked = True
            screen.chkRenameFolders.Checked = True
            StartAndWait(screen)
            Assert.Equal({"1", "2"}, Directory.GetDirectories(folder).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(d) d).ToArray())
            Assert.Equal({"1.txt"}, FilesIn(Path.Combine(folder, "1")))
            Assert.Equal({"2.jpg", "3.jpg"}, FilesIn(Path.Combine(folder, "2")))
            screen.btnCancel.PerformClick()
            ' After closing, the selected tree node's children show the new folder names.
            Assert.Equal({"1", "2"}, Children(screen.DirectoriesList.SelectedNode))
            ' Adds a folder "0" with one file, which sorts before the others. A second run is
            ' answered OK; afterwards folder "0" is empty and all four files sit together in a
            ' folder named "3".
            Directory.CreateDirectory(Path.Combine(folder, "0"))
            File.WriteAllText(Path.Combine(folder, "0", "z.txt"), "z")
            screen.rdioDontRename.Checked = True
            StartAndWait(screen, DialogResult.OK)
            Assert.Empty(FilesIn(Path.Combine(folder, "0")))
            Assert.Equal({"1.txt", "2.jpg", "3.jpg", "z.txt"}, FilesIn(Path.Combine(folder, "3")))
        End Using
    End Sub

    <Fact>
    Sub TheDirectoriesTabCopiesIntoNumberedFoldersAndAsksAboutExistingOnes()
        Dim folder As String = Container()
        Dim target As String = NewFolder()
        Using screen As MainScreen = DirectoriesScreen(folder)
            screen.txtCopyPath.Text = target
            screen.rdioCopyFilesTo.Checked = True
            screen.chkRenameFolders.Checked = True
            StartAndWait(screen)
            ' Copying numbers into new folders under the target: 1 from docs and 2 from pics. The
            ' source files keep their names.
            Assert.Equal({"1.txt"}, FilesIn(Path.Combine(target, "1")))
            Assert.Equal({"1.jpg", "2.jpg"}, FilesIn(Path.Combine(target, "2")))
            Assert.Equal({"a.jpg", "b.jpg"}, FilesIn(Path.Combine(folder, "pics")))
            screen.btnCancel.PerformClick()
            ' The numbered folders now exist, so the run asks once per folder, giving two dialogs.
            ' Answering OK lets it finish while reporting files it did not change.
            StartAndWait(screen, DialogResult.OK)
            Assert.Equal({"You may check this.", "You may check this."}, DialogCaptions)
            Assert.StartsWith("Finshed Successfuly :), But some files", screen.CurrentOperation.Text)
            screen.btnCancel.PerformClick()
            ' Answering Cancel to the same question ends the run as canceled by the user.
            StartAndWait(screen, DialogResult.Cancel)
            Assert.StartsWith("Canceled by user.", screen.CurrentOperation.Text)
        End Using
    End Sub

    <Fact>
    Sub PauseHoldsTheWorkerAndCancelStopsIt()
        ' 300 files give the worker enough to do that pause and cancel land while it is still
        ' working.
        Dim folder As String = NewFolder(Enumerable.Range(0, 300).Select(Function(i) "f" & i & ".txt").ToArray())
        Using screen As MainScreen = FilesScreen(folder)
            Raise(screen.btnStart, "OnClick", EventArgs.Empty)
            screen.btnPause.PerformClick()
            Assert.Equal("Paused", screen.ProgressTitle.Text)
            Pump(200)
            ' The progress value is read twice, 200 ms of pumping apart. Equal values show the
            ' paused worker made no progress, and a value below 300 shows it stopped before
            ' finishing.
            Dim done As Integer = screen.FilesProgressBar.Value
            Pump(200)
            Assert.Equal(done, screen.FilesProgressBar.Value)
            Assert.True(done < 300)
            screen.btnPause.PerformClick()
            Assert.Equal("Working ...", screen.ProgressTitle.Text)
            ' Cancel is pressed until the button reads "Close", which marks the end of the run.
            RunUntil(Sub() screen.btnCancel.PerformClick(), Function() screen.btnCancel.Text = "Close")
            Assert.StartsWith("Canceled by user", screen.CurrentOperation.Text)
            Pump(200)
            ' Renamed files are numbers, so names starting with "f" are the ones not yet done. A
            ' stable count above zero shows the worker stopped after cancelling.
            Dim left As Integer = FilesIn(folder).Count(Function(f) f.StartsWith("f"))
            Pump(200)
            Assert.True(left > 0)
            Assert.Equal(left, FilesIn(folder).Count(Function(f) f.StartsWith("f")))
        End Using
    End Sub

    <Fact>
    Sub InputChecksStopStartWithAMessage()
        Dim folder As String = NewFolder("a.txt")
        Using screen As MainScreen = NewShownScreen()
            Browse(screen.DirectoriesTreeList, folder)
            ' Nothing is selected yet, so start is refused with the missing-input caption.
            StartAndWait(screen)
            Assert.Equal({"Somthing Missing"}, DialogCaptions)
            ClickLink(screen.btnSelectAll)
            ' A copy path that does not exist is also reported as missing.
            screen.txtCopyPath.Text = Path.Combine(folder, "none")
            screen.rdioCopyFilesTo.Checked = True
            StartAndWait(screen)
            Assert.Equal({"Somthing Missing"}, DialogCaptions)
            screen.rdioSamePlace.Checked = True
            ' Replace with an empty search text is missing input.
            screen.rdioReplaceOption.Checked = True
            StartAndWait(screen)
            Assert.Equal({"Somthing Missing"}, DialogCaptions)
            screen.txtReplaceText.Text = "a"
            ' A replacement holding ":" is refused with the wrong-input caption instead.
            screen.txtReplceByText.Text = "x:y"
            StartAndWait(screen)
            Assert.Equal({"Somthing Wrong"}, DialogCaptions)
            ' The Directories tab with no container browsed is refused, and it is still refused
            ' after browsing.
            screen.Tabs.SelectedIndex = 1
            StartAndWait(screen)
            Assert.Equal({"Somthing Missing"}, DialogCaptions)
            Browse(screen.DirectoriesList, folder)
            StartAndWait(screen)
            Assert.Equal({"Somthing Missing"}, DialogCaptions)
            ' None of the refused starts showed progress or touched the file.
            Assert.False(screen.ProgressPanel.Visible)
            Assert.Equal({"a.txt"}, FilesIn(folder))
        End Using
    End Sub

    <Fact>
    Sub ForbiddenCharactersAreRefusedWhenTyped()
        Using screen As MainScreen = NewShownScreen()
            ' '*' is marked handled, so it never reaches the box, while a letter passes through.
            Dim star As New KeyPressEventArgs("*"c)
            Raise(screen.txtNewExtension, "OnKeyPress", star)
            Assert.True(star.Handled)
            Dim letter As New KeyPressEventArgs("a"c)
            Raise(screen.txtNewExtension, "OnKeyPress", letter)
            Assert.False(letter.Handled)
        End Using
    End Sub

    <Fact>
    Sub OptionsEnableTheirTextBoxes()
        Using screen As MainScreen = NewShownScreen()
            screen.chkAddTextBefore.Checked = True
            Assert.True(screen.txtTextBeforeNumber.Enabled)
            screen.chkChangeFileExtension.Checked = True
            Assert.True(screen.txtNewExtension.Enabled)
            screen.rdioReplaceOption.Checked = True
            Assert.True(screen.txtReplaceText.Enabled AndAlso screen.txtReplceByText.Enabled)
            ' Choosing Replace disables the rename-only options, including the shared counter.
            ' Switching back to Rename restores them and disables the replace boxes.
            Assert.False(screen.chkAddTextBefore.Enabled OrElse screen.txtTextBeforeNumber.Enabled OrElse screen.chkUseSameCounter.Enabled)
            screen.rdioRenameOption.Checked = True
            Assert.False(screen.txtReplaceText.Enabled)
            Assert.True(screen.chkAddTextBefore.Enabled AndAlso screen.txtTextBeforeNumber.Enabled)
        End Using
    End Sub
End Class
