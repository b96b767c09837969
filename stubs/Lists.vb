' Stand-in for the PureComponents controls: the EntrySet lists. TreeView and Node build on the
' Windows Forms tree, MultiList and MultiListItem on a ListView with check boxes.
Imports System.Windows.Forms

Namespace EntrySet.Lists
    ''' <summary>
    ''' FullPath is "\" before each node's Text from the root down, with a Text's own trailing "\"
    ''' or "/" left out: the drive "/" gives "\", its folder "tmp" gives "\\tmp".
    ''' </summary>
    Public Class Node
        Inherits TreeNode

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String)
            MyBase.New(text)
        End Sub

        Public Shadows ReadOnly Property Nodes As NodeCollection
            Get
                Return New NodeCollection(MyBase.Nodes)
            End Get
        End Property

        Public Shadows ReadOnly Property Parent As Node
            Get
                Return DirectCast(MyBase.Parent, Node)
            End Get
        End Property

        Public Shadows ReadOnly Property FullPath As String
            Get
                Dim parentPath As String = If(Parent Is Nothing, "", Parent.FullPath)
                Return parentPath + "\" + Text.TrimEnd("\"c, "/"c)
            End Get
        End Property

        Public Overloads Function GetNodeCount() As Integer
            Return GetNodeCount(False)
        End Function
    End Class

    Public Class NodeCollection
        Implements IEnumerable

        Private ReadOnly oNodes As TreeNodeCollection

        Public Sub New(ByVal nodes As TreeNodeCollection)
            oNodes = nodes
        End Sub

        Public Function Add(ByVal text As String) As Node
            Return Add(New Node(text))
        End Function

        Public Function Add(ByVal node As Node) As Node
            oNodes.Add(node)
            Return node
        End Function

        Public Sub Clear()
            oNodes.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return oNodes.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return oNodes.GetEnumerator()
        End Function
    End Class

    ''' <summary>
    ''' Expanding a node raises BeforeNodeExpand before its children show; selecting raises
    ''' AfterNodeSelect.
    ''' </summary>
    Public Class TreeView
        Inherits System.Windows.Forms.TreeView
        Implements ISupportInitialize

        Public Event BeforeNodeExpand(ByVal node As Node, ByVal e As CancelEventArgs)
        Public Event AfterNodeSelect(ByVal node As Node)

        Public Property AllowAdding As Boolean
        Public Property AllowArranging As Boolean
        Public Property AllowDeleting As Boolean
        Public Property AllowEditing As Boolean
        Public Property ContextMenuStrings As ContextMenuStrings
        Public Property Multiline As Boolean
        Public Property Style As TreeViewStyle

        Public Shadows ReadOnly Property Nodes As NodeCollection
            Get
                Return New NodeCollection(MyBase.Nodes)
            End Get
        End Property

        Public Shadows Property SelectedNode As Node
            Get
                Return DirectCast(MyBase.SelectedNode, Node)
            End Get
            Set(ByVal value As Node)
                MyBase.SelectedNode = value
            End Set
        End Property

        Public Sub Clear()
            MyBase.Nodes.Clear()
        End Sub

        Protected Overrides Sub OnBeforeExpand(ByVal e As TreeViewCancelEventArgs)
            RaiseEvent BeforeNodeExpand(DirectCast(e.Node, Node), e)
            MyBase.OnBeforeExpand(e)
        End Sub

        Protected Overrides Sub OnAfterSelect(ByVal e As TreeViewEventArgs)
            RaiseEvent AfterNodeSelect(DirectCast(e.Node, Node))
            MyBase.OnAfterSelect(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' An item with a check box. CheckState checks the box on screen, and the user's click sets it.
    ''' </summary>
    Public Class MultiListItem
        Inherits ListViewItem

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String)
            MyBase.New(text)
        End Sub

        Public Property AllowSelect As Boolean
        Public Property Description As String
        Public Property DividerColor As Color
        Public Property Flag As MultiListFlag
        Public Property Image As Image
        Public Property ShowDivider As Boolean
        Public Property Style As MultiListItemStyle

        Public Property CheckState As CheckState
            Get
                Return If(Checked, CheckState.Checked, CheckState.Unchecked)
            End Get
            Set(ByVal value As CheckState)
                Checked = value = CheckState.Checked
            End Set
        End Property
    End Class

    Public Class MultiList
        Inherits ListView
        Implements ISupportInitialize

        Public Sub New()
            CheckBoxes = True
            View = System.Windows.Forms.View.List
        End Sub

        Public Property ActionItem As MultiListItem
        Public Property ImageList As ImageList
        Public Property SelectedValue As Object
        Public Property ShowDescription As Boolean
        Public Property ShowFlag As Boolean
        Public Property Style As MultiListStyle

        Public Property Sorted As Boolean
            Get
                Return Sorting = SortOrder.Ascending
            End Get
            Set(ByVal value As Boolean)
                Sorting = If(value, SortOrder.Ascending, SortOrder.None)
            End Set
        End Property

        Public Shadows ReadOnly Property CheckedItems As MultiListItem()
            Get
                Return MyBase.CheckedItems.Cast(Of MultiListItem)().ToArray()
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
