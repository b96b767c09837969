' Stand-in for the PureComponents controls: the EntrySet controls, each built on its Windows Forms
' counterpart, with the members that the form sets held as plain properties.
Imports System.Windows.Forms

Namespace EntrySet.Controls
    Public Class Label
        Inherits System.Windows.Forms.Label
        Implements ISupportInitialize

        Public Property Style As LabelStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CheckBox
        Inherits System.Windows.Forms.CheckBox

        Public Property Description As String
        Public Property Style As CheckBoxStyle
    End Class

    Public Class RadioButton
        Inherits System.Windows.Forms.RadioButton
        Implements ISupportInitialize

        Public Property Description As String
        Public Property Style As CheckBoxStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class EditBox
        Inherits TextBox
        Implements ISupportInitialize

        Public Property Description As String
        Public Property HintText As String
        Public Property LeftMark As New Mark
        Public Property RightMark As New Mark
        Public Property MaskInputChar As Char
        Public Property ScreenTip As ScreenTip
        Public Property StickyLabel As StickyLabel
        Public Property Style As EditBoxStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' ReadOnly lets the user pick an item but not type. Setting Text to an item's text selects it.
    ''' </summary>
    Public Class ComboBox
        Inherits System.Windows.Forms.ComboBox
        Implements ISupportInitialize

        Public Property Description As String
        Public Property LeftMark As New Mark
        Public Property RightMark As New Mark
        Public Property [ReadOnly] As Boolean
        Public Property ScreenTip As ScreenTip
        Public Property StickyLabel As StickyLabel
        Public Property Style As ComboBoxStyle
        Public Property TextAlign As HorizontalAlignment

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                Dim index As Integer = FindStringExact(value)
                If index >= 0 Then SelectedIndex = index Else MyBase.Text = value
            End Set
        End Property

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            e.Handled = [ReadOnly]
            MyBase.OnKeyPress(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Button
        Inherits System.Windows.Forms.Button
        Implements ISupportInitialize

        Public Property Description As String
        Public Property Style As ButtonStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupBox
        Inherits System.Windows.Forms.GroupBox

        Public Property Style As GroupBoxStyle
    End Class

    Public Class ContainerPanel
        Inherits Panel

        Private oBorder As ContainerPanelBorder
        Private oStyle As ContainerPanelStyle

        Public Property Border As ContainerPanelBorder
            Get
                Return oBorder
            End Get
            Set(ByVal value As ContainerPanelBorder)
                oBorder = value
                BorderStyle = If(value = ContainerPanelBorder.All, System.Windows.Forms.BorderStyle.FixedSingle, System.Windows.Forms.BorderStyle.None)
            End Set
        End Property

        Public Property Style As ContainerPanelStyle
            Get
                Return oStyle
            End Get
            Set(ByVal value As ContainerPanelStyle)
                oStyle = value
                If Not value.BackColor.IsEmpty Then BackColor = value.BackColor
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The worker thread shows the bar before it has a window. Showing it there would make its
    ''' window on the worker thread, and a later Invoke on the bar would wait for that thread
    ''' forever, so the call is passed on to the bar's own thread.
    ''' </summary>
    Public Class SystemProgressBar
        Inherits ProgressBar

        Private ReadOnly oOwnThread As Threading.Thread = Threading.Thread.CurrentThread

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Protected Overrides Sub SetVisibleCore(ByVal value As Boolean)
            If Threading.Thread.CurrentThread Is oOwnThread Then
                MyBase.SetVisibleCore(value)
            Else
                Dim oHost As Control = If(IsHandleCreated, Me, Parent)
                oHost.Invoke(New Action(Of Boolean)(AddressOf SetVisibleCore), value)
            End If
        End Sub
    End Class

    Public Class TabPage
        Inherits System.Windows.Forms.TabPage

        Public Property Style As TabControlStyle
    End Class

    ''' <summary>
    ''' Setting SelectedIndex raises SelectedIndexChanged even when the index stays the same.
    ''' </summary>
    Public Class TabControl
        Inherits System.Windows.Forms.TabControl
        Implements ISupportInitialize

        Private oStyle As TabControlStyle

        Public Property CanCloseTabs As Boolean
        Public Property TabButtonMode As TabButtonMode

        Public Property Style As TabControlStyle
            Get
                Return oStyle
            End Get
            Set(ByVal value As TabControlStyle)
                oStyle = value
                For Each oPage As System.Windows.Forms.TabPage In TabPages
                    oPage.BackColor = value.BackColor
                Next
            End Set
        End Property
        Public ReadOnly Property Pages As TabPageCollection
            Get
                Return TabPages
            End Get
        End Property

        Public Shadows Property SelectedIndex As Integer
            Get
                Return MyBase.SelectedIndex
            End Get
            Set(ByVal value As Integer)
                If value = MyBase.SelectedIndex Then OnSelectedIndexChanged(EventArgs.Empty) Else MyBase.SelectedIndex = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
