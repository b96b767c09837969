' A batch tool for renaming, moving or copying files and for setting their attributes. The first
' tab browses drives and lists the files of the selected folder as checkable items. The second tab
' works on every subfolder of a chosen folder. btnStart_Click checks the options and starts a
' background thread. That thread runs DirectoryOperationsLevel, which calls FilesOperationsLevel
' once per folder and ends with FinalizeLevel. The worker changes controls only through
' SetControlPropertyValue. The run counters and flags held in the form's fields are reset when a
' run begins and read by FinalizeLevel, while Pause and Cancel act on the thread stored in
' StartProcess.
Imports System.IO
Imports System.ComponentModel
Imports System.Threading
Imports System.Reflection

Public Class MainScreen

    ''' <summary>
    ''' Path last selected on the folders tab, so GenerateList can restore the label when that tab
    ''' is shown again without a rebuild.
    ''' </summary>
    Dim OldDirectoriesSelectedPathString As String
    ''' <summary>
    ''' Path last selected on the files tab, restored in the same way.
    ''' </summary>
    Dim OldFilesSelectedPathString As String
    ''' <summary>
    ''' Worker thread of the current or last run. It is Nothing before the first run, and Cancel can
    ''' set it back to Nothing.
    ''' </summary>
    Dim StartProcess As Thread
    ''' <summary>
    ''' True while the worker is suspended by Pause. Cancel clears it so that the next Pause click
    ''' suspends rather than resumes.
    ''' </summary>
    Dim IsSuspended As Boolean
    ''' <summary>
    ''' Files handled in this run, reset by DirectoryOperationsLevel. Beyond the summary, the close
    ''' branch of Cancel uses a value above zero to decide whether the new extension must join the
    ''' filter list.
    ''' </summary>
    Dim TotalDealedFilesCount As Long
    ''' <summary>
    ''' Folders handled. FinalizeLevel adds the "in N Directory" part only when this is above zero,
    ''' so a files-tab run reports the file count alone.
    ''' </summary>
    Dim TotalDealedDirectorriesCount As Long
    ''' <summary>
    ''' Running number used for generated names. It is reset at the start of a run and, unless
    ''' chkUseSameCounter is checked, again for each subfolder.
    ''' </summary>
    Dim FileNameCounter As Long
    ''' <summary>
    ''' Set whenever a file is skipped or fails. FinalizeLevel then shows the summary in red with a
    ''' warning.
    ''' </summary>
    Dim WeHaveExceptions As Boolean
    ''' <summary>
    ''' Builds the drive tree of the current tab only when it is empty or withRefresh is set;
    ''' otherwise it just restores the path label. Each ready drive gets a "*" placeholder child so
    ''' that it shows an expander, and the real subfolders replace it on BeforeNodeExpand. The
    ''' folder options group is enabled only on the folders tab.
    ''' </summary>
    Private Sub GenerateList(Optional ByVal withRefresh As Boolean = False)
        ' A failing statement is skipped and the next one runs, so the loading panel is still
        ' hidden at the end.
        On Error Resume Next
        LoadingPanel.Visible = True
        ' The work runs on the UI thread without yielding, so the panel is painted now or it would
        ' never appear.
        LoadingPanel.Refresh()

        If Tabs.SelectedIndex = 0 Then
            FoldersGroup.Enabled = False
            If DirectoriesTreeList.Nodes.Count = 0 OrElse withRefresh Then
                lblSelectedPath.Text = "-"
                ' The file list is emptied below, so the extension filter built from it is reset
                ' too.
                cmbExtensionsList.DataSource = Nothing
                cmbExtensionsList.Text = "Filter BY"
                DirectoriesTreeList.SuspendLayout()
                DirectoriesTreeList.Clear()
                FilesList.Items.Clear()
                For Each d As DriveInfo In DriveInfo.GetDrives()
                    If d.IsReady Then DirectoriesTreeList.Nodes.Add(d.Name).Nodes.Add("*")
                Next
                DirectoriesTreeList.ResumeLayout()
            Else
                lblSelectedPath.Text = OldFilesSelectedPathString
            End If
        Else
            FoldersGroup.Enabled = True
            If DirectoriesList.Nodes.Count = 0 OrElse withRefresh Then
                lblSelectedPath.Text = "-"
                DirectoriesList.SuspendLayout()
                DirectoriesList.Clear()
                For Each d As DriveInfo In DriveInfo.GetDrives()
                    If d.IsReady Then DirectoriesList.Nodes.Add(d.Name).Nodes.Add("*")
                Next
                DirectoriesList.ResumeLayout()
            Else
                lblSelectedPath.Text = OldDirectoriesSelectedPathString
            End If
        End If

        LoadingPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Lists the files of the folder selected in the files tree that match "*" plus
    ''' extensionFilter, leaving out hidden or system files when those boxes are checked. With
    ''' fillExtensionsList it also rebuilds the filter combo from the distinct extensions found,
    ''' with "*.*" as the first entry.
    ''' </summary>
    Private Sub FillFilesList(ByVal extensionFilter As String, Optional ByVal fillExtensionsList As Boolean = False)
        On Error Resume Next
        LoadingPanel.Visible = True
        LoadingPanel.Refresh()
        FilesList.Items.Clear()

        ' With no folder selected, the list is left empty and the panel is hidden before leaving.
        If DirectoriesTreeList.SelectedNode Is Nothing Then
            LoadingPanel.Visible = False
            Exit Sub
        End If

        Dim oExtensionList As New ArrayList
        oExtensionList.Add("*.*")

        ' The first character of the node's FullPath is dropped to form the path, and a trailing
        ' backslash is added.
        Dim oCurrentDirectory As New DirectoryInfo(DirectoriesTreeList.SelectedNode.FullPath.Remove(0, 1) + "\")
        FilesList.SuspendLayout()
        ' The filter is appended to "*", so ".txt" gives "*.txt" and ".*" gives "*.*".
        For Each oFile As FileInfo In oCurrentDirectory.GetFiles("*" + extensionFilter)
            If chkHideHiddens.Checked AndAlso (oFile.Attributes And FileAttributes.Hidden) <> 0 Then Continue For
            If chkHideSystems.Checked AndAlso (oFile.Attributes And FileAttributes.System) <> 0 Then Continue For
            FilesList.Items.Add(New PureComponents.EntrySet.Lists.MultiListItem(oFile.Name))
            If fillExtensionsList Then
                ' Extension includes the dot, for example ".jpg". A file with no extension adds an
                ' empty entry, which as a filter gives the pattern "*".
                If Not oExtensionList.Contains(oFile.Extension) Then oExtensionList.Add(oFile.Extension)
            End If
        Next
        If fillExtensionsList Then
            cmbExtensionsList.DataSource = oExtensionList
            cmbExtensionsList.Text = "*.*"
        End If
        FilesList.ResumeLayout()
        LoadingPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Replaces the children of dirNode, including its "*" placeholder, with its subfolders, each
    ''' given its own placeholder. Hidden and system folders are left out per the checkboxes. It is
    ''' used when a files-tree node expands, and by the close branch of Cancel after a folder run.
    ''' </summary>
    Private Sub FillDirectoriesList(ByRef dirNode As PureComponents.EntrySet.Lists.Node)
        On Error Resume Next
        LoadingPanel.Visible = True
        LoadingPanel.Refresh()
        Dim oCurrentDirectory As New DirectoryInfo(dirNode.FullPath.Remove(0, 1) + "\")
        dirNode.Nodes.Clear()
        For Each oDirectory As DirectoryInfo In oCurrentDirectory.GetDirectories()
            If chkHideHiddens.Checked AndAlso (oDirectory.Attributes And FileAttributes.Hidden) <> 0 Then Continue For
            If chkHideSystems.Checked AndAlso (oDirectory.Attributes And FileAttributes.System) <> 0 Then Continue For

            Dim newItem As New PureComponents.EntrySet.Lists.Node(oDirectory.Name)
            dirNode.Nodes.Add(newItem)
            newItem.Nodes.Add("*")
        Next
        LoadingPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Selecting a folder updates and remembers the path, lists all its files and rebuilds the
    ''' extension filter.
    ''' </summary>
    Private Sub DirectoriesTreeList_AfterNodeSelect(ByVal oNode As PureComponents.EntrySet.Lists.Node) Handles DirectoriesTreeList.AfterNodeSelect
        On Error Resume Next
        lblSelectedPath.Text = oNode.FullPath.Remove(0, 1)
        OldFilesSelectedPathString = lblSelectedPath.Text
        FillFilesList(".*", True)
    End Sub

    ''' <summary>
    ''' Loading happens only here, on expansion, so changes to the hide checkboxes reach the tree on
    ''' the next expand.
    ''' </summary>
    Private Sub DirectoriesTreeList_BeforeNodeExpand(ByVal oNode As PureComponents.EntrySet.Lists.Node, ByVal e As System.ComponentModel.CancelEventArgs) Handles DirectoriesTreeList.BeforeNodeExpand
        DirectoriesTreeList.SuspendLayout()
        FillDirectoriesList(oNode)
        DirectoriesTreeList.ResumeLayout()
    End Sub

    Private Sub DirectoriesList_AfterNodeSelect(ByVal oNode As PureComponents.EntrySet.Lists.Node) Handles DirectoriesList.AfterNodeSelect
        On Error Resume Next
        lblSelectedPath.Text = oNode.FullPath.Remove(0, 1)
        OldDirectoriesSelectedPathString = lblSelectedPath.Text
    End Sub
    ''' <summary>
    ''' Same loading as FillDirectoriesList but without the hide checks, so the folders tab shows
    ''' hidden and system folders too.
    ''' </summary>
    Private Sub DirectoriesList_BeforeNodeExpand(ByVal oNode As PureComponents.EntrySet.Lists.Node, ByVal e As System.ComponentModel.CancelEventArgs) Handles DirectoriesList.BeforeNodeExpand
        On Error Resume Next
        LoadingPanel.Visible = True
        LoadingPanel.Refresh()
        DirectoriesList.SuspendLayout()
        oNode.Nodes.Clear()
        Dim oCurrentDirectory As New DirectoryInfo(oNode.FullPath.Remove(0, 1) + "\")
        For Each oDirectory As DirectoryInfo In oCurrentDirectory.GetDirectories()
            Dim newItem As New PureComponents.EntrySet.Lists.Node(oDirectory.Name)
            oNode.Nodes.Add(newItem)
            newItem.Nodes.Add("*")
        Next
        DirectoriesList.ResumeLayout()
        LoadingPanel.Visible = False
    End Sub

#Region "Form And Controls Events"

    ''' <summary>
    ''' Re-lists the files for the chosen extension without rebuilding the filter list.
    ''' </summary>
    Private Sub cmbExtensionsList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbExtensionsList.SelectedIndexChanged
        FillFilesList(CStr(cmbExtensionsList.SelectedItem))
    End Sub

    Private Sub Tabs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabs.SelectedIndexChanged
        ' Builds the tree for the newly shown tab, or only restores its path label.
        GenerateList()
    End Sub

    Private Sub MainScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Tabs.SelectedIndex = 0
    End Sub

    Private Sub btnSelectCopyPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectCopyPath.Click
        Dim ofdCopyTo As New FolderBrowserDialog
        If ofdCopyTo.ShowDialog() = DialogResult.OK Then txtCopyPath.Text = ofdCopyTo.SelectedPath
    End Sub

    Private Sub btnSelectAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnSelectAll.LinkClicked
        On Error Resume Next
        Dim oItem As PureComponents.EntrySet.Lists.MultiListItem
        ' Items are typed as list items; any error while checking is skipped.
        For Each oItem In FilesList.Items
            oItem.CheckState = CheckState.Checked
        Next
    End Sub
    Private Sub btnSelectNone_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnSelectNone.LinkClicked
        On Error Resume Next
        Dim oItem As PureComponents.EntrySet.Lists.MultiListItem
        For Each oItem In FilesList.Items
            oItem.CheckState = CheckState.Unchecked
        Next
    End Sub


    ''' <summary>
    ''' Handles both hide checkboxes and re-lists the files with the current filter. The files tree
    ''' itself changes only when a node is expanded again.
    ''' </summary>
    Private Sub chkHideHiddens_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHideHiddens.CheckedChanged, chkHideSystems.CheckedChanged
        On Error Resume Next
        FillFilesList(CStr(cmbExtensionsList.SelectedItem))
    End Sub

    Private Sub RefreshLink(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnRefresh.LinkClicked
        GenerateList(True)
    End Sub

    Private Sub lblSelectedPath_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSelectedPath.DoubleClick
        ' Double-clicking the path copies it to the clipboard, including "-" when nothing is
        ' selected.
        System.Windows.Forms.Clipboard.SetText(lblSelectedPath.Text)
    End Sub

    Private Sub VisitAlviRiaWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles VisitAlviRiaWebsite.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www2.AlviRia.example/go/?Linkid=301")
    End Sub

    Private Sub chkAddTextBefore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAddTextBefore.CheckedChanged
        ' Each of these option handlers enables its text box along with its checkbox and moves
        ' focus there.
        txtTextBeforeNumber.Enabled = chkAddTextBefore.Checked
        txtTextBeforeNumber.Focus()
    End Sub

    Private Sub chkAddTextAfter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAddTextAfter.CheckedChanged
        txtTextAfterNumber.Enabled = chkAddTextAfter.Checked
        txtTextAfterNumber.Focus()
    End Sub

    Private Sub chkChangeFileExtension_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkChangeFileExtension.CheckedChanged
        txtNewExtension.Enabled = chkChangeFileExtension.Checked
        txtNewExtension.Focus()
    End Sub

    ''' <summary>
    ''' Renaming by number enables its sub-options. The text boxes follow their own checkboxes
    ''' rather than being enabled outright.
    ''' </summary>
    Private Sub rdioRenameOption_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdioRenameOption.CheckedChanged
        If rdioRenameOption.Checked Then
            chkAddTextBefore.Enabled = True
            chkAddTextAfter.Enabled = True
            chkUseSameLength.Enabled = True
            chkUseSameCounter.Enabled = True
            txtTextBeforeNumber.Enabled = chkAddTextBefore.Checked
            txtTextAfterNumber.Enabled = chkAddTextAfter.Checked
        Else
            chkUseSameCounter.Enabled = False
            chkAddTextBefore.Enabled = False
            chkAddTextAfter.Enabled = False
            chkUseSameLength.Enabled = False
            txtTextBeforeNumber.Enabled = False
            txtTextAfterNumber.Enabled = False
        End If
    End Sub

    Private Sub rdioReplaceOption_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdioReplaceOption.CheckedChanged
        ' The find and replace boxes are usable only while the replace option is on.
        If rdioReplaceOption.Checked Then
            txtReplaceText.Enabled = True
            txtReplceByText.Enabled = True
            txtReplaceText.Focus()
        Else
            txtReplaceText.Enabled = False
            txtReplceByText.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' When copying is chosen and no path is set yet, the folder browser opens straight away.
    ''' </summary>
    Private Sub rdioCopyFilesTo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdioCopyFilesTo.CheckedChanged
        On Error Resume Next
        txtCopyPath.Enabled = rdioCopyFilesTo.Checked
        btnSelectCopyPath.Enabled = rdioCopyFilesTo.Checked
        chkOverExisitingFiles.Enabled = rdioCopyFilesTo.Checked
        If rdioCopyFilesTo.Checked Then
            btnSelectCopyPath.Focus()
            Dim ofdCopyTo As New FolderBrowserDialog
            If txtCopyPath.Text = "" Then
                If ofdCopyTo.ShowDialog() = DialogResult.OK Then txtCopyPath.Text = ofdCopyTo.SelectedPath
            End If
        End If

    End Sub

    ''' <summary>
    ''' Blocks typing of characters that are invalid in file names. btnStart_Click checks the same
    ''' set again on the whole text, which also catches pasted text.
    ''' </summary>
    Private Sub UnWantedCharHandle(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNewExtension.KeyPress, txtReplaceText.KeyPress, txtReplceByText.KeyPress, txtTextAfterNumber.KeyPress, txtTextBeforeNumber.KeyPress
        Select Case e.KeyChar
            Case "*"c, "\"c, "/"c, ":"c, "|"c, """"c, ">"c, "<"c, "?"c
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' While the worker is alive, this aborts it and writes a canceled summary. Otherwise the run
    ''' is over and the button acts as Close: it hides the progress panel, re-enables the form and
    ''' reloads the lists so renamed items show.
    ''' </summary>
    Private Sub CancelOrClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        IsSuspended = False
        If Not StartProcess Is Nothing AndAlso StartProcess.IsAlive Then
            Try
                StartProcess.Abort()
            Catch ex As Exception
                ' A suspended worker refuses the abort until it is resumed.
                StartProcess.Resume()
                StartProcess = Nothing
            End Try
            ' A text set that the worker queued before the abort still waits for the UI thread,
            ' so it runs here, before the summary.
            Application.DoEvents()
            SetControlPropertyValue(CurrentOperation, "Text", "")
            ' erroMode is False, so the text turns red only if files were skipped or failed before
            ' the cancel.
            FinalizeLevel("Canceled by user", False)
        Else
            Try
                ProgressPanel.Visible = False
                MainPanel.Enabled = True
                If Tabs.SelectedIndex = 1 Then
                    DirectoriesList.SelectedNode.Nodes.Clear()
                    FillDirectoriesList(DirectoriesList.SelectedNode)
                Else
                    ' When an extension change has touched files, the new extension is added to
                    ' the filter if it is missing. For example, with "jpg" not yet listed, ".jpg"
                    ' is appended; the filter stays on "*.*" if that was chosen, and otherwise
                    ' moves to ".jpg".
                    If txtNewExtension.Enabled AndAlso TotalDealedFilesCount > 0 Then
                        Dim ExtensionList As ArrayList = CType(cmbExtensionsList.DataSource, ArrayList)
                        If ExtensionList.Contains("." & txtNewExtension.Text) Then
                            cmbExtensionsList.Text = "." & txtNewExtension.Text
                        Else
                            ExtensionList.Add("." & txtNewExtension.Text)
                            ' Setting the data source again selects its first entry, so the
                            ' filter is read before.
                            Dim oOldFilter As String = cmbExtensionsList.Text
                            cmbExtensionsList.DataSource = Nothing
                            cmbExtensionsList.DataSource = ExtensionList
                            If oOldFilter <> "*.*" Then cmbExtensionsList.Text = "." & txtNewExtension.Text
                        End If
                        ' Re-lists files with the filter now shown, so renamed files stay visible.
                        FillFilesList(cmbExtensionsList.Text)
                    Else
                        FillFilesList(CStr(cmbExtensionsList.SelectedItem))
                    End If
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Toggles the worker between suspended and running and updates the labels. A thread that has
    ''' already ended throws, which lands in the error message.
    ''' </summary>
    Private Sub btnPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPause.Click
        Try
            If StartProcess Is Nothing Then Exit Sub
            If IsSuspended Then
                StartProcess.Resume()
                IsSuspended = False
                btnPause.Text = "Pause"
                ProgressTitle.Text = "Working ..."
            Else
                StartProcess.Suspend()
                IsSuspended = True
                btnPause.Text = "Resume"
                ProgressTitle.Text = "Paused"
            End If
        Catch ex As Exception
            MessageBox.Show("Unkown error happened, Please try again.", "Error happened.", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Start Operations"
    ''' <summary>
    ''' Signature used to re-enter SetControlPropertyValue on the UI thread.
    ''' </summary>
    Delegate Sub SetControlValueCallback(ByVal oControl As Control, ByVal propName As String, ByVal propValue As Object)

    ''' <summary>
    ''' Sets a property named by string on a control from any thread. Off the UI thread it calls
    ''' itself again through Invoke, which blocks the worker until the set is done. The name match
    ''' ignores case, so "visible" sets Visible; a name matching no property sets nothing.
    ''' </summary>
    Private Sub SetControlPropertyValue(ByVal oControl As Control, ByVal propName As String, ByVal propValue As Object)
        If oControl.InvokeRequired Then
            Dim d As New SetControlValueCallback(AddressOf SetControlPropertyValue)
            oControl.Invoke(d, New Object() {oControl, propName, propValue})
        Else
            ' Errors are ignored only where the property is set. While the worker waits in Invoke
            ' above, Cancel aborts it, and under Mono an error handler there would swallow the
            ' abort and let the run go on.
            On Error Resume Next
            Dim t As Type = oControl.GetType()
            Dim props As PropertyInfo() = t.GetProperties()
            For Each p As PropertyInfo In props
                If p.Name.ToUpper() = propName.ToUpper() Then
                    p.SetValue(oControl, propValue, Nothing)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Validates the selection and options, switches the form to its progress view and starts the
    ''' worker thread.
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        On Error Resume Next
        Dim WorkingOnDirectories As Boolean = Tabs.SelectedIndex <> 0
        ' On the folders tab, the selected node's subfolders are reloaded from disk through the
        ' files-tree expand handler, so the checks below and the worker see the current folders.
        ' If nothing is selected, the error is skipped and the next check reports it.
        If WorkingOnDirectories Then DirectoriesTreeList_BeforeNodeExpand(DirectoriesList.SelectedNode, New System.ComponentModel.CancelEventArgs)
        ' Strips every "*" and "." from the new extension, so "*.txt" becomes "txt" and ".tar.gz"
        ' becomes "targz".
        If txtNewExtension.Text.StartsWith("*") Or txtNewExtension.Text.StartsWith(".") Then txtNewExtension.Text = txtNewExtension.Text.Replace("*", "").Replace(".", "")
        If Not WorkingOnDirectories AndAlso FilesList.CheckedItems.Count = 0 Then
            MessageBox.Show("Please select some files first !.", "Somthing Missing", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            FilesList.Focus()
            Exit Sub
        End If
        If WorkingOnDirectories AndAlso DirectoriesList.SelectedNode Is Nothing Then
            MessageBox.Show("Please select container directory !.", "Somthing Missing", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            DirectoriesList.Focus()
            Exit Sub
        End If
        ' No child nodes after the reload means the folder has no subfolders to process.
        If WorkingOnDirectories AndAlso DirectoriesList.SelectedNode.GetNodeCount = 0 Then
            MessageBox.Show("No sub directories here !.", "Somthing Missing", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            DirectoriesList.Focus()
            Exit Sub
        End If
        If rdioCopyFilesTo.Checked AndAlso (txtCopyPath.Text = "" OrElse Not Directory.Exists(txtCopyPath.Text)) Then
            MessageBox.Show("Copy To path not correct !.", "Somthing Missing", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtCopyPath.Focus()
            Exit Sub
        End If
        If rdioReplaceOption.Checked AndAlso txtReplaceText.Text = "" Then
            MessageBox.Show("Write somthing replace text box, or choice Don't Rename option !.", "Somthing Missing", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtReplaceText.Focus()
            Exit Sub
        End If

        ' Same characters that UnWantedCharHandle blocks. Only boxes that are enabled, and so in
        ' use, are checked.
        Dim cArray() As Char = {"*"c, "\"c, "/"c, ":"c, "|"c, """"c, ">"c, "<"c, "?"c}
        If txtTextBeforeNumber.Enabled AndAlso txtTextBeforeNumber.Text.IndexOfAny(cArray) <> -1 Then
            MessageBox.Show("You can't use any of this characters (*\/:|""><?) in file name !.", "Somthing Wrong", MessageBoxButtons.OK, MessageBoxIcon.Error) : txtTextBeforeNumber.Focus() : Exit Sub
        End If
        If txtTextAfterNumber.Enabled AndAlso txtTextAfterNumber.Text.IndexOfAny(cArray) <> -1 Then
            MessageBox.Show("You can't use any of this characters (*\/:|""><?) in file name !.", "Somthing Wrong", MessageBoxButtons.OK, MessageBoxIcon.Error) : txtTextAfterNumber.Focus() : Exit Sub
        End If
        If txtNewExtension.Enabled AndAlso txtNewExtension.Text.IndexOfAny(cArray) <> -1 Then
            MessageBox.Show("You can't use any of this characters (*\/:|""><?) in file name !.", "Somthing Wrong", MessageBoxButtons.OK, MessageBoxIcon.Error) : txtNewExtension.Focus() : Exit Sub
        End If
        If txtReplceByText.Enabled AndAlso txtReplceByText.Text.IndexOfAny(cArray) <> -1 Then
            MessageBox.Show("You can't use any of this characters (*\/:|""><?) in file name !.", "Somthing Wrong", MessageBoxButtons.OK, MessageBoxIcon.Error) : txtReplceByText.Focus() : Exit Sub
        End If

        CurrentOperation.ForeColor = Color.Black
        MainPanel.Enabled = False
        DirectoryProgressBar.Visible = False
        CurrentOperation.Text = "Preparing ..."
        ProgressTitle.Text = "Working ..."
        btnCancel.Text = "Cancel"
        btnPause.Text = "Pause"
        btnPause.Visible = True
        ProgressPanel.Visible = True
        ' The worker starts right after, so the labels are painted now.
        ProgressTitle.Refresh()
        CurrentOperation.Refresh()

        ' A background thread does not keep the process alive when the form closes.
        If StartProcess Is Nothing OrElse StartProcess.ThreadState <> Threading.ThreadState.Running Then
            StartProcess = New Thread(AddressOf DirectoryOperationsLevel)
            With StartProcess
                .IsBackground = True
                .Start()
            End With
        End If
    End Sub


    ''' <summary>
    ''' Worker entry point. It resets the run counters. On the folders tab it walks each child of
    ''' the selected folder: it picks a target name, which is a running number 1, 2, 3… when
    ''' renaming folders and the folder's own name otherwise. It then creates the target under the
    ''' copy path or renames the folder in place, and processes that folder's files. On the files
    ''' tab it makes one call on the selected folder. Each early exit writes its own summary; a
    ''' normal end calls FinalizeLevel.
    ''' </summary>
    Public Sub DirectoryOperationsLevel()
        FileNameCounter = 0
        TotalDealedFilesCount = 0
        TotalDealedDirectorriesCount = 0
        WeHaveExceptions = False
        If Tabs.SelectedIndex = 1 Then
            Dim oSourceDirectoryPath As String
            Dim oFolderCounter As Integer
            Dim NewFolderName, NewFolderPath As String
            SetControlPropertyValue(DirectoryProgressBar, "Value", 0)
            SetControlPropertyValue(DirectoryProgressBar, "Maximum", DirectoriesList.SelectedNode.Nodes.Count)
            SetControlPropertyValue(DirectoryProgressBar, "Visible", True)
            For Each oSelectedNode As PureComponents.EntrySet.Lists.Node In DirectoriesList.SelectedNode.Nodes
                oSourceDirectoryPath = oSelectedNode.FullPath.Remove(0, 1) + "\"
                ' Two folders of 3 files give 1–3 and 1–3, or 1–6 with the same counter.
                If chkUseSameCounter.Checked = False Then FileNameCounter = 0
                ' oFolderCounter starts at 0, so the first folder becomes "1".
                If chkRenameFolders.Checked Then oFolderCounter += 1 : NewFolderName = oFolderCounter.ToString() Else NewFolderName = oSelectedNode.Text

                If rdioCopyFilesTo.Checked Then
                    NewFolderPath = txtCopyPath.Text + "\" + NewFolderName + "\"
                    ' OK on the prompt keeps using the existing folder; Cancel ends the run.
                    If Directory.Exists(NewFolderPath) Then
                        If MessageBox.Show("There is already directory with name """ & NewFolderName & """ in the destination path, Do you want to use it anyway ?", "You may check this.", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.Cancel Then
                            FinalizeLevel("Canceled by user.", True)
                            Exit Sub
                        End If
                    Else
                        Try
                            Directory.CreateDirectory(NewFolderPath)
                        Catch ex As Exception
                            MessageBox.Show("We can`t create the directory """ & NewFolderName & """ in the destination path!." & ControlChars.CrLf & "Error message: " & ex.Message & ControlChars.CrLf & "The process will abort.", "Access Is Denied.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            FinalizeLevel("Canceled for error.", True)
                            Exit Sub
                        End Try
                    End If
                Else
                    ' In place, the target is a sibling under the same parent. Without folder
                    ' renaming it equals the source path, so files stay where they are.
                    NewFolderPath = oSelectedNode.Parent.FullPath.Remove(0, 1) + "\" + NewFolderName + "\"
                    If chkRenameFolders.Checked = True Then
                        If Directory.Exists(NewFolderPath) Then
                            If MessageBox.Show("There is already directory with name """ & NewFolderName & """ in the current path, Do you want to use it anyway ?", "You May Check This.", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.Cancel Then
                                FinalizeLevel("Canceled by user.", True)
                                Exit Sub
                            End If
                        Else
                            Try
                                Directory.Move(oSourceDirectoryPath, NewFolderPath)
                            Catch ex As Exception
                                MessageBox.Show("We can`t rename the directory """ & Path.GetDirectoryName(oSourceDirectoryPath) & """!." & ControlChars.CrLf & "Error message: " & ex.Message & ControlChars.CrLf & "The process will abort.", "Access Is Denied.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                FinalizeLevel("Canceled for error.", True)
                                Exit Sub
                            End Try
                            ' After the move, the files are read from the folder's new location.
                            oSourceDirectoryPath = NewFolderPath
                        End If
                    End If
                End If

                TotalDealedDirectorriesCount += 1
                FilesOperationsLevel(oSourceDirectoryPath, NewFolderPath, rdioCopyFilesTo.Checked)
                SetControlPropertyValue(DirectoryProgressBar, "Value", DirectoryProgressBar.Value + 1)
            Next
        Else
            ' On the files tab, copies go to the copy path; otherwise source and target are the
            ' same folder.
            Dim oCurrentDirectoryPath As String = DirectoriesTreeList.SelectedNode.FullPath.Remove(0, 1) + "\"
            If rdioCopyFilesTo.Checked Then
                FilesOperationsLevel(oCurrentDirectoryPath, txtCopyPath.Text + "\", True)
            Else
                FilesOperationsLevel(oCurrentDirectoryPath, oCurrentDirectoryPath, False)
            End If
        End If
        FinalizeLevel()
    End Sub

    ''' <summary>
    ''' Handles the files of one folder. The files tab uses the checked items, while the folders tab
    ''' takes every file in the folder. For each file it builds the new name, copies or moves the
    ''' file, then applies the attribute options. A per-file error asks whether to go on.
    ''' </summary>
    Public Sub FilesOperationsLevel(ByVal currentDirectoryPath As String, ByVal newDirectoryPath As String, ByVal CopyMode As Boolean)
        Dim oOldFileName, oNewFileName, oNewFilePath As String
        Dim oFilesList As Object()
        If Tabs.SelectedIndex = 0 Then
            oFilesList = FilesList.CheckedItems
        Else
            Dim oSourceDirectory As New DirectoryInfo(currentDirectoryPath)
            oFilesList = oSourceDirectory.GetFiles()
        End If
        ' Number width is the digit count of the files here plus the counter so far. For 120 files
        ' from 0 it is 3, giving "001" to "120"; with a shared counter at 95 and 10 files, 105
        ' also gives 3.
        Dim oNumberLenght As Byte = CByte((oFilesList.Count + FileNameCounter).ToString().Length)
        SetControlPropertyValue(FilesProgressBar, "Maximum", oFilesList.Count)
        SetControlPropertyValue(FilesProgressBar, "Value", 0)
        For i As Long = 0 To oFilesList.Count - 1
            If Tabs.SelectedIndex = 0 Then oOldFileName = CStr(oFilesList(CInt(i)).Text) Else oOldFileName = oFilesList(CInt(i)).Name
            SetControlPropertyValue(CurrentOperation, "Text", "Working On: " + currentDirectoryPath + oOldFileName)
            SetControlPropertyValue(CurrentOperation, "Refresh", True)
            oNewFileName = oOldFileName
            ' The counter rises for every file, including ones later skipped, so numbers can have
            ' gaps.
            FileNameCounter += 1
            If rdioRenameOption.Checked Then
                ' For example, with "photo.jpg", counter 7 and width 3, the name becomes
                ' "007.jpg". Text before "img_" gives "img_007.jpg", and text after "_a" gives
                ' "img_007_a.jpg".
                If chkUseSameLength.Checked Then oNewFileName = FileNameCounter.ToString().PadLeft(oNumberLenght, "0"c) + Path.GetExtension(oNewFileName) _
                Else oNewFileName = FileNameCounter.ToString() + Path.GetExtension(oNewFileName)
                If chkAddTextBefore.Checked Then oNewFileName = txtTextBeforeNumber.Text + oNewFileName
                If chkAddTextAfter.Checked Then oNewFileName = Path.GetFileNameWithoutExtension(oNewFileName) + txtTextAfterNumber.Text + Path.GetExtension(oNewFileName)
            End If
            ' Replaces within the original base name and keeps its extension: replacing " " by "_"
            ' turns "my report.doc" into "my_report.doc".
            If rdioReplaceOption.Checked Then oNewFileName = Path.GetFileNameWithoutExtension(oOldFileName).Replace(txtReplaceText.Text, txtReplceByText.Text) + Path.GetExtension(oOldFileName)
            ' Applied last, so "img_007.jpg" with "png" becomes "img_007.png".
            If chkChangeFileExtension.Checked Then oNewFileName = Path.GetFileNameWithoutExtension(oNewFileName) + "." + txtNewExtension.Text
            oNewFilePath = newDirectoryPath + oNewFileName

            Try
                If CopyMode Then
                    ' An existing target without overwrite is skipped and flagged. The bar is
                    ' advanced here because Continue For skips the step at the loop end.
                    If File.Exists(oNewFilePath) AndAlso chkOverExisitingFiles.Checked = False Then
                        WeHaveExceptions = True
                        SetControlPropertyValue(FilesProgressBar, "Value", FilesProgressBar.Value + 1)
                        Continue For
                    End If
                    ' Reaching here means the target is absent or overwriting is allowed.
                    File.Copy(currentDirectoryPath + oOldFileName, oNewFilePath, True)
                Else
                    ' In place, a file is moved only when its name or folder can change. With
                    ' Don't Rename, no extension change and the same folder, only the attributes
                    ' below are applied. A target that already exists, including one equal to the
                    ' old name, is skipped and flagged rather than overwritten.
                    If rdioDontRename.Checked = False OrElse chkChangeFileExtension.Checked OrElse newDirectoryPath <> currentDirectoryPath Then
                        If File.Exists(oNewFilePath) Then
                            WeHaveExceptions = True
                            SetControlPropertyValue(FilesProgressBar, "Value", FilesProgressBar.Value + 1)
                            Continue For
                        End If
                        File.Move(currentDirectoryPath + oOldFileName, oNewFilePath)
                    End If
                End If
                ' The file is counted before its attributes are set, so a failure there both
                ' counts it and flags the run.
                TotalDealedFilesCount += 1
                ' Attributes are set on the new path, so in copy mode only the copy changes.
                If rdioHiddenSet.Checked() Then
                    File.SetAttributes(oNewFilePath, File.GetAttributes(oNewFilePath) Or FileAttributes.Hidden)
                ElseIf rdioHiddenRemove.Checked() Then
                    File.SetAttributes(oNewFilePath, File.GetAttributes(oNewFilePath) And (Not FileAttributes.Hidden))
                End If
                If rdioReadOnlySet.Checked Then
                    File.SetAttributes(oNewFilePath, File.GetAttributes(oNewFilePath) Or FileAttributes.ReadOnly)
                ElseIf rdioReadOnlyRemove.Checked Then
                    File.SetAttributes(oNewFilePath, File.GetAttributes(oNewFilePath) And (Not FileAttributes.ReadOnly))
                End If
                If rdioArchiveSet.Checked Then
                    File.SetAttributes(oNewFilePath, File.GetAttributes(oNewFilePath) Or FileAttributes.Archive)
                ElseIf RdioArchiveRemove.Checked Then
                    File.SetAttributes(oNewFilePath, File.GetAttributes(oNewFilePath) And (Not FileAttributes.Archive))
                End If
            Catch ex As Exception
                WeHaveExceptions = True
                Dim oAnswer As DialogResult = MessageBox.Show("We can't deal with this file """ & oOldFileName & """!." & ControlChars.CrLf & "Error message: " & ex.Message & ControlChars.CrLf & "Do you want to continue anyway ?", "Access Is Denied.", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                ' Cancel ends only this folder's loop; DirectoryOperationsLevel goes on with the
                ' next folder.
                If oAnswer = DialogResult.Cancel Then Exit For
            End Try
            SetControlPropertyValue(FilesProgressBar, "Value", FilesProgressBar.Value + 1)
        Next

    End Sub

    ''' <summary>
    ''' Writes the end-of-run summary and turns the progress panel into its finished state. For
    ''' example, 12 files in 3 folders adds "Total changed files: 12 Files, in 3 Directory." to the
    ''' status. It is called by the worker and by Cancel on the UI thread, and both work through
    ''' SetControlPropertyValue.
    ''' </summary>
    Public Sub FinalizeLevel(Optional ByVal Status As String = "Finshed Successfuly :)", Optional ByVal erroMode As Boolean = False)
        On Error Resume Next
        Dim NumbersAndDirsStr As String = ControlChars.CrLf + "Total changed files: " + TotalDealedFilesCount.ToString() + " Files"
        If TotalDealedDirectorriesCount > 0 Then NumbersAndDirsStr += ", in " + TotalDealedDirectorriesCount.ToString() + " Directory." Else NumbersAndDirsStr += "."
        ' Red marks an aborted run or one with skipped or failed files.
        If erroMode Or WeHaveExceptions Then SetControlPropertyValue(CurrentOperation, "ForeColor", Color.Red)
        If WeHaveExceptions Then
            SetControlPropertyValue(CurrentOperation, "Text", Status + ", But some files have not been changed !." + NumbersAndDirsStr)
        Else
            SetControlPropertyValue(CurrentOperation, "Text", Status + NumbersAndDirsStr)
        End If
        SetControlPropertyValue(ProgressTitle, "Text", "Done.")
        SetControlPropertyValue(btnPause, "Visible", False)
        ' The next click takes the close branch once the worker has ended, since that branch
        ' depends on the thread no longer being alive.
        SetControlPropertyValue(btnCancel, "Text", "Close")
        SetControlPropertyValue(CurrentOperation, "Refresh", True)
        System.GC.Collect()
    End Sub
#End Region
End Class
