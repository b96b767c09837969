' Stand-in for the PureComponents controls: the ActionSet ribbon parts. RibbonForm stands in for
' the frame of a form without a border: a caption strip with the Text, the Icon, a minimize button
' and a close button.
Imports System.Windows.Forms

Namespace ActionSet.RibbonUI
    Public Enum RibbonBackground
        Transparent
    End Enum

    Public Class RibbonForm
        Inherits Panel
        Implements ISupportInitialize

        Private Const CaptionHeight As Integer = 28
        Private oIcon As Image
        Private WithEvents btnMinimize As New System.Windows.Forms.Button
        Private WithEvents btnClose As New System.Windows.Forms.Button

        Public Sub New()
            For Each oButton As System.Windows.Forms.Button In {btnClose, btnMinimize}
                oButton.Size = New Size(24, 20)
                oButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
                oButton.TabStop = False
                Controls.Add(oButton)
            Next
            btnMinimize.Text = "-"
            btnClose.Text = "X"
        End Sub

        Public Property ClientContainer As Control
        Public Property ShowButtonBar As Boolean
        Public Property ShowHelpButton As Boolean
        Public Property ShowMaximizeButton As Boolean
        Public Property ShowResizeHandler As Boolean

        Public Property Icon As Image
            Get
                Return oIcon
            End Get
            Set(ByVal value As Image)
                oIcon = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            btnClose.Location = New Point(Width - 28, 4)
            btnMinimize.Location = New Point(Width - 54, 4)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.FillRectangle(Brushes.SteelBlue, 0, 0, Width, CaptionHeight)
            If oIcon IsNot Nothing Then e.Graphics.DrawImage(oIcon, 6, 6, 16, 16)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Point(28, 7), Color.White)
        End Sub

        Private Sub btnMinimize_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMinimize.Click
            FindForm().WindowState = FormWindowState.Minimized
        End Sub

        Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
            FindForm().Close()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Hosts the control given as InnerControl.
    ''' </summary>
    Public Class RibbonScrollablePanel
        Inherits Panel
        Implements ISupportInitialize

        Private oInnerControl As Control

        Public Property FormBackground As RibbonBackground

        Public Property InnerControl As Control
            Get
                Return oInnerControl
            End Get
            Set(ByVal value As Control)
                If oInnerControl IsNot Nothing Then Controls.Remove(oInnerControl)
                oInnerControl = value
                If value IsNot Nothing Then Controls.Add(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RibbonPanel
        Inherits Panel

        Public Property FormBackground As RibbonBackground
    End Class

    Public Class RibbonButton
        Inherits System.Windows.Forms.Button
    End Class
End Namespace
