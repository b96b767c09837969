Imports PureComponents.EntrySet.Lists

Public Class FilesTabTests
    ''' <summary>
    ''' Turns a "/" path into the "\" form the path label shows. "/tmp/cf_1a2b3c4d/" loses its
    ''' trailing "/" and becomes "\tmp\cf_1a2b3c4d", and the drive "/" becomes an empty string.
    ''' </summary>
    Private Shared Function DiskPath(ByVal folder As String) As String
        Return folder.TrimEnd("/"c).Replace("/", "\")
    End Function

    <Fact>
    Sub BrowsingAFolderShowsItsPathFilesSubfoldersAndExtensions()
        ' The files are written out of alphabetical order, so the expected list can only come from
        ' the screen sorting them.
        Dim folder As String = NewFolder("b.txt", "a.jpg", "c.txt")
        ' The subfolders are also made in reverse order, s2 before s1.
        Directory.CreateDirectory(Path.Combine(folder, "s2"))
        Directory.CreateDirectory(Path.Combine(folder, "s1"))
        Using screen As MainScreen = NewShownScreen()
            Dim node As Node = Browse(screen.DirectoriesTreeList, folder)
            Assert.Equal({"s1", "s2"}, Children(node))
            Assert.Equal(DiskPath(folder), screen.lblSelectedPath.Text)
            Assert.Equal({"a.jpg", "b.txt", "c.txt"}, Listed(screen))
            ' The first entry of the extension list must be "*.*". The other entries are compared
            ' only after sorting, so only which ones are present is checked, and the two .txt
            ' files must give a single ".txt".
            Dim extensions As ArrayList = CType(screen.cmbExtensionsList.DataSource, ArrayList)
            Assert.Equal("*.*", extensions(0))
            Assert.Equal({"*.*", ".jpg", ".txt"}, extensions.Cast(Of String).OrderBy(Function(s) s).ToArray())
        End Using
    End Sub

    <Fact>
    Sub TheDriveLoadsItsFoldersAndGivesTheRootPath()
        Using screen As MainScreen = NewShownScreen()
            Dim driveNode As Node = Drive(screen.DirectoriesTreeList)
            ' Before it is expanded, the drive node holds one child with Text "*" instead of its
            ' folders.
            Assert.Equal({"*"}, Children(driveNode))
            driveNode.Expand()
            ' Expanding replaces that child with the real folders. This assert expects the temp
            ' folder to sit in "tmp" at the root.
            Assert.Contains("tmp", Children(driveNode))
            screen.DirectoriesTreeList.SelectedNode = driveNode
            ' Selecting the drive "/" gives an empty label, just as DiskPath("/") gives "".
            Assert.Equal("", screen.lblSelectedPath.Text)
        End Using
    End Sub

    <Fact>
    Sub FilesAndFoldersStandInOrderOfTheirText()
        Dim folder As String = NewFolder("c.txt", "a.txt", "b.txt")
        ' Folders made as z, m, a must still come out as a, m, z.
        For Each name As String In {"z", "m", "a"}
            Directory.CreateDirectory(Path.Combine(folder, name))
        Next
        Using screen As MainScreen = NewShownScreen()
            Dim node As Node = Browse(screen.DirectoriesTreeList, folder)
            Assert.Equal({"a", "m", "z"}, Children(node))
            Assert.Equal({"a.txt", "b.txt", "c.txt"}, Listed(screen))
        End Using
    End Sub

    <Fact>
    Sub PickingAnExtensionFiltersTheList()
        Dim folder As String = NewFolder("a.jpg", "b.txt", "c.txt")
        Using screen As MainScreen = NewShownScreen()
            Browse(screen.DirectoriesTreeList, folder)
            ' Picking ".txt" leaves only the two .txt files. Picking "*.*" again brings the jpg
            ' back, for three in all.
            screen.cmbExtensionsList.SelectedItem = ".txt"
            Assert.Equal({"b.txt", "c.txt"}, Listed(screen))
            screen.cmbExtensionsList.SelectedItem = "*.*"
            Assert.Equal(3, Listed(screen).Length)
        End Using
    End Sub

    <Fact>
    Sub HiddenFilesAndFoldersCanBeLeftOut()
        ' Here a leading "." is what makes a file or folder count as hidden.
        Dim folder As String = NewFolder(".h.txt", "v.txt")
        Directory.CreateDirectory(Path.Combine(folder, ".hd"))
        Directory.CreateDirectory(Path.Combine(folder, "vd"))
        Using screen As MainScreen = NewShownScreen()
            Dim node As Node = Browse(screen.DirectoriesTreeList, folder)
            Assert.Equal({".h.txt", "v.txt"}, Listed(screen))
            ' The file list changes as soon as the box is checked. The tree is checked only after
            ' the node is collapsed and expanded again, because that expansion reads the node's
            ' folders anew.
            screen.chkHideHiddens.Checked = True
            Assert.Equal({"v.txt"}, Listed(screen))
            node.Collapse()
            node.Expand()
            Assert.Equal({"vd"}, Children(node))
        End Using
    End Sub

    <Fact>
    Sub SelectAllAndSelectNoneCheckEveryFile()
        Dim folder As String = NewFolder("a.txt", "b.txt")
        Using screen As MainScreen = NewShownScreen()
            Browse(screen.DirectoriesTreeList, folder)
            ' ClickLink raises LinkClicked for the link's first link, as a user's click would.
            ClickLink(screen.btnSelectAll)
            Assert.Equal(2, screen.FilesList.CheckedItems.Count)
            ClickLink(screen.btnSelectNone)
            Assert.Empty(screen.FilesList.CheckedItems)
        End Using
    End Sub

    <Fact>
    Sub RefreshRebuildsTheDriveTree()
        Dim folder As String = NewFolder("a.txt")
        Using screen As MainScreen = NewShownScreen()
            Browse(screen.DirectoriesTreeList, folder)
            ' After Refresh the drive is back to its single "*" child, the path label shows "-" as
            ' when nothing is selected, and the file list is empty.
            ClickLink(screen.btnRefresh)
            Dim driveNode As Node = Drive(screen.DirectoriesTreeList)
            Assert.Equal({"*"}, Children(driveNode))
            Assert.Equal("-", screen.lblSelectedPath.Text)
            Assert.Empty(Listed(screen))
        End Using
    End Sub

    <Fact>
    Sub DoubleClickingThePathCopiesIt()
        Dim folder As String = NewFolder("a.txt")
        Using screen As MainScreen = NewShownScreen()
            Browse(screen.DirectoriesTreeList, folder)
            ' OnDoubleClick is protected, so Raise reaches it by reflection. The clipboard must
            ' then hold the same "\" path that the label shows.
            Raise(screen.lblSelectedPath, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal(DiskPath(folder), Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Sub TheDirectoriesTabHasItsOwnTreeAndPath()
        Dim folder As String = NewFolder("a.txt")
        Using screen As MainScreen = NewShownScreen()
            Browse(screen.DirectoriesTreeList, folder)
            ' Index 1 is the directories tab. It enables FoldersGroup and shows "-" until its own
            ' tree is browsed.
            screen.Tabs.SelectedIndex = 1
            Assert.True(screen.FoldersGroup.Enabled)
            Assert.Equal("-", screen.lblSelectedPath.Text)
            ' GetTempPath ends in "/". Browse's split drops the empty part this leaves, and
            ' DiskPath trims the "/".
            Browse(screen.DirectoriesList, Path.GetTempPath())
            Assert.Equal(DiskPath(Path.GetTempPath()), screen.lblSelectedPath.Text)
            ' Going back to tab 0 disables the group and shows the first tree's folder again, so
            ' each tab keeps its own selection.
            screen.Tabs.SelectedIndex = 0
            Assert.False(screen.FoldersGroup.Enabled)
            Assert.Equal(DiskPath(folder), screen.lblSelectedPath.Text)
        End Using
    End Sub
End Class
