' Stand-in for the PureComponents controls: the style objects, marks and enums that the form sets.
' They hold the values set on them; the stand-in controls draw with Windows Forms' own look.
Namespace EntrySet
    Public Enum BorderStyle
        All
        Rounded
    End Enum

    Public Enum FillStyle
        Linear
        Radial
        Vertical
    End Enum

    Public Class MarkStyle
    End Class

    Public Class Mark
        Public Property Style As MarkStyle
    End Class
End Namespace

Namespace EntrySet.Controls
    Public Enum ButtonTheme
        Simple
    End Enum

    Public Enum ContainerPanelBackground
        DarkCloudes
    End Enum

    Public Enum ContainerPanelBorder
        All
        None
    End Enum

    Public Enum TabButtonMode
        MouseClick
    End Enum

    Public Class LabelStyle
        Public Property BorderColor As Color
        Public Property FadeColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
    End Class

    Public Class TabButtonStyle
    End Class

    Public Class TabControlStyle
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property HeaderBackColor As Color
        Public Property HeaderFadeColor As Color
        Public Property SelectedHeaderBackColor As Color
        Public Property SelectedHeaderFadeColor As Color
        Public Property SelectedHeaderForeColor As Color
        Public Property TabButtonStyle As TabButtonStyle
    End Class

    Public Class ContainerPanelStyle
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderStyle As EntrySet.BorderStyle
        Public Property FadeColor As Color
        Public Property FillStyle As EntrySet.FillStyle
        Public Property PanelBackground As ContainerPanelBackground
    End Class

    Public Class GroupBoxHeaderStyle
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property FadeColor As Color
    End Class

    Public Class GroupBoxStyle
        Public Property BorderColor As Color
        Public Property Font As Font
        Public Property HeaderStyle As GroupBoxHeaderStyle
    End Class

    Public Class CheckSignStyle
        Public Property ForeColor As Color
    End Class

    Public Class CheckBoxLabelStyle
    End Class

    Public Class CheckBoxStyle
        Public Property CheckStyle As CheckSignStyle
        Public Property LabelStyle As CheckBoxLabelStyle
    End Class

    Public Class ScreenTip
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property FadeColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
    End Class

    Public Class StickyLabel
    End Class

    Public Class ControlProgressStyle
        Public Property BackColor As Color
        Public Property FadeColor As Color
    End Class

    Public Class EditBoxStyle
        Public Property Font As Font
        Public Property ProgressStyle As ControlProgressStyle
    End Class

    Public Class ComboBoxStyleListItem
    End Class

    Public Class ComboBoxStyleList
        Public Property ItemStyle As ComboBoxStyleListItem
    End Class

    Public Class ComboBoxStyle
        Public Property Font As Font
        Public Property ListStyle As ComboBoxStyleList
        Public Property ProgressStyle As ControlProgressStyle
    End Class

    Public Class ButtonStyle
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property FadeColor As Color
        Public Property Font As Font
        Public Property Theme As ButtonTheme
    End Class
End Namespace

Namespace EntrySet.Lists
    Public Enum LineStyle
        Solid
    End Enum

    Public Class ContextMenuStrings
    End Class

    Public Class CheckBoxStyle
    End Class

    Public Class ExpandBoxStyle
    End Class

    Public Class NodeTooltipStyle
        Public Property Font As Font
    End Class

    Public Class NodeStyle
        Public Property CheckBoxStyle As CheckBoxStyle
        Public Property ExpandBoxStyle As ExpandBoxStyle
        Public Property Font As Font
        Public Property HoverBackColor As Color
        Public Property SelectedBackColor As Color
        Public Property SelectedBorderColor As Color
        Public Property SelectedFillStyle As EntrySet.FillStyle
        Public Property TooltipStyle As NodeTooltipStyle
    End Class

    Public Class TreeViewStyle
        Public Property FadeColor As Color
        Public Property LineStyle As LineStyle
        Public Property NodeStyle As NodeStyle
    End Class

    Public Class MultiListFlag
    End Class

    Public Class MultiListItemStyle
    End Class

    Public Class MultiListActionItemStyle
    End Class

    Public Class MultiListBackgroundStyle
    End Class

    Public Class MultiListListStyle
    End Class

    Public Class MultiListStyle
        Public Property ActionItemStyle As MultiListActionItemStyle
        Public Property BackgroundStyle As MultiListBackgroundStyle
        Public Property ListStyle As MultiListListStyle
    End Class
End Namespace
