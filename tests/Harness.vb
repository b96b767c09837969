Imports System.Reflection
Imports PureComponents.EntrySet.Lists

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the main screen, makes folders to work on, and raises the controls' own events.
''' </summary>
Module Harness
    ''' <summary>
    ''' The captions of the message boxes that CloseDialogs closed, in order.
    ''' </summary>
    Public ReadOnly DialogCaptions As New List(Of String)

    Function NewShownScreen() As MainScreen
        Dim screen As New MainScreen
        screen.Show()
        Application.DoEvents()
        Return screen
    End Function

    ''' <summary>
    ''' A new empty folder under the temp folder.
    ''' </summary>
    Function NewFolder(ParamArray files As String()) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "cf_" + Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(folder)
        For Each name As String In files
            File.WriteAllText(Path.Combine(folder, name), name)
        Next
        Return folder
    End Function

    ''' <summary>
    ''' Expands the tree from the drive "/" down to the folder and selects it.
    ''' </summary>
    Function Browse(ByVal tree As TreeView, ByVal folder As String) As Node
        Dim node As Node = Drive(tree)
        node.Expand()
        For Each part As String In folder.Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
            node = node.Nodes.Cast(Of Node).First(Function(n) n.Text = part)
            node.Expand()
        Next
        tree.SelectedNode = node
        Application.DoEvents()
        Return node
    End Function

    Function Drive(ByVal tree As TreeView) As Node
        Return tree.Nodes.Cast(Of Node).First(Function(n) n.Text = "/")
    End Function

    Function Children(ByVal node As Node) As String()
        Return node.Nodes.Cast(Of Node).Select(Function(n) n.Text).ToArray()
    End Function

    Function Listed(ByVal screen As MainScreen) As String()
        Return screen.FilesList.Items.Cast(Of MultiListItem).Select(Function(i) i.Text).ToArray()
    End Function

    ''' <summary>
    ''' Calls a control's protected On... method, which raises its event as a user's action does.
    ''' </summary>
    Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Sub ClickLink(ByVal link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    ''' <summary>
    ''' Runs the action, then runs the message loop until the condition holds, closing every message
    ''' box and dialog that opens with the answer given.
    ''' </summary>
    Sub RunUntil(ByVal action As Action, ByVal condition As Func(Of Boolean), Optional ByVal answer As DialogResult = DialogResult.Cancel)
        DialogCaptions.Clear()
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Dim looping As Boolean = False
        Using waiter As New Form With {.ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual, .Location = New Drawing.Point(-2000, -2000)}
            Using ticker As New Timer With {.Interval = 20}
                AddHandler ticker.Tick,
                    Sub()
                        CloseDialogs(answer, waiter)
                        If looping AndAlso (condition() OrElse Date.Now > deadline) Then ticker.Stop() : waiter.Close()
                    End Sub
                ticker.Start()
                action()
                looping = True
                If Not condition() Then waiter.ShowDialog()
            End Using
        End Using
        Assert.True(condition(), "timed out")
    End Sub

    ''' <summary>
    ''' Runs the message loop for the time given.
    ''' </summary>
    Sub Pump(ByVal milliseconds As Integer)
        Dim endTime As Date = Date.Now.AddMilliseconds(milliseconds)
        RunUntil(Sub()
                 End Sub, Function() Date.Now >= endTime)
    End Sub

    Sub CloseDialogs(ByVal answer As DialogResult, ByVal waiter As Form)
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If form.Modal AndAlso form.Visible AndAlso form IsNot waiter Then
                DialogCaptions.Add(form.Text)
                form.DialogResult = answer
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clicks Start and waits until the run ends and the Cancel button reads "Close", or until the
    ''' input check's message box is closed.
    ''' </summary>
    Sub StartAndWait(ByVal screen As MainScreen, Optional ByVal answer As DialogResult = DialogResult.Cancel)
        RunUntil(Sub() Raise(screen.btnStart, "OnClick", EventArgs.Empty),
                 Function() screen.btnCancel.Text = "Close" OrElse Not screen.ProgressPanel.Visible, answer)
    End Sub

    Function FilesIn(ByVal folder As String) As String()
        Return Directory.GetFiles(folder).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray()
    End Function
End Module
