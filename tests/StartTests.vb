Imports PureComponents.EntrySet.Lists

Public Class StartTests
    <Fact>
    Sub TheStartOpensMainScreenWithTheDrivesOnTheFilesTab()
        Dim roots As String() = Nothing
        Dim tabIndex As Integer = -1
        ' Main blocks in the message loop, so a timer polls every 500 ms for a visible MainScreen.
        ' It records the selected tab and the root node texts, then closes the screen so that Main
        ' returns.
        Dim check As New Timer With {.Interval = 500}
        AddHandler check.Tick,
            Sub()
                Dim screen As MainScreen = Application.OpenForms.OfType(Of MainScreen).FirstOrDefault()
                If screen Is Nothing OrElse Not screen.Visible Then Exit Sub
                check.Stop()
                tabIndex = screen.Tabs.SelectedIndex
                roots = screen.DirectoriesTreeList.Nodes.Cast(Of Node).Select(Function(n) n.Text).ToArray()
                screen.Close()
            End Sub
        check.Start()
        Crazy_Files.My.MyApplication.Main(New String() {})
        Assert.Equal(0, tabIndex)
        ' The tree's roots include the filesystem root "/".
        Assert.Contains("/", roots)
    End Sub
End Class
