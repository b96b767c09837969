<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainScreen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim TabControlStyle1 As PureComponents.EntrySet.Controls.TabControlStyle = New PureComponents.EntrySet.Controls.TabControlStyle
        Dim TabButtonStyle1 As PureComponents.EntrySet.Controls.TabButtonStyle = New PureComponents.EntrySet.Controls.TabButtonStyle
        Dim ContextMenuStrings1 As PureComponents.EntrySet.Lists.ContextMenuStrings = New PureComponents.EntrySet.Lists.ContextMenuStrings
        Dim TreeViewStyle1 As PureComponents.EntrySet.Lists.TreeViewStyle = New PureComponents.EntrySet.Lists.TreeViewStyle
        Dim NodeStyle1 As PureComponents.EntrySet.Lists.NodeStyle = New PureComponents.EntrySet.Lists.NodeStyle
        Dim CheckBoxStyle1 As PureComponents.EntrySet.Lists.CheckBoxStyle = New PureComponents.EntrySet.Lists.CheckBoxStyle
        Dim ExpandBoxStyle1 As PureComponents.EntrySet.Lists.ExpandBoxStyle = New PureComponents.EntrySet.Lists.ExpandBoxStyle
        Dim NodeTooltipStyle1 As PureComponents.EntrySet.Lists.NodeTooltipStyle = New PureComponents.EntrySet.Lists.NodeTooltipStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainScreen))
        Dim ContainerPanelStyle1 As PureComponents.EntrySet.Controls.ContainerPanelStyle = New PureComponents.EntrySet.Controls.ContainerPanelStyle
        Dim ContainerPanelStyle2 As PureComponents.EntrySet.Controls.ContainerPanelStyle = New PureComponents.EntrySet.Controls.ContainerPanelStyle
        Dim ContainerPanelStyle3 As PureComponents.EntrySet.Controls.ContainerPanelStyle = New PureComponents.EntrySet.Controls.ContainerPanelStyle
        Dim GroupBoxStyle1 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle
        Dim GroupBoxHeaderStyle1 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle
        Dim CheckBoxStyle2 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle1 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle1 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim MarkStyle1 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip1 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel1 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle1 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle1 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle3 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle4 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip2 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel2 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle2 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle2 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim CheckBoxStyle3 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle2 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle2 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle4 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle3 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle3 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle5 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle4 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle4 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim MarkStyle5 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle6 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip3 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel3 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle3 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle3 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim CheckBoxStyle6 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle5 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle5 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim MarkStyle7 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle8 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip4 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel4 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle4 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle4 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle9 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle10 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip5 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel5 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle5 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle5 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim CheckBoxStyle7 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle6 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle6 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle8 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle7 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle7 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim GroupBoxStyle2 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle
        Dim GroupBoxHeaderStyle2 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle
        Dim CheckBoxStyle9 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle8 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle8 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle10 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle9 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle9 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim TabControlStyle2 As PureComponents.EntrySet.Controls.TabControlStyle = New PureComponents.EntrySet.Controls.TabControlStyle
        Dim TabButtonStyle2 As PureComponents.EntrySet.Controls.TabButtonStyle = New PureComponents.EntrySet.Controls.TabButtonStyle
        Dim TabControlStyle3 As PureComponents.EntrySet.Controls.TabControlStyle = New PureComponents.EntrySet.Controls.TabControlStyle
        Dim TabButtonStyle3 As PureComponents.EntrySet.Controls.TabButtonStyle = New PureComponents.EntrySet.Controls.TabButtonStyle
        Dim CheckBoxStyle11 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle10 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle10 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle12 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle11 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle11 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim Mark1 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle11 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark2 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle12 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip6 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel6 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ComboBoxStyle1 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle
        Dim ComboBoxStyleList1 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList
        Dim ComboBoxStyleListItem1 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem
        Dim ControlProgressStyle6 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MultiListItem1 As PureComponents.EntrySet.Lists.MultiListItem = New PureComponents.EntrySet.Lists.MultiListItem
        Dim MultiListFlag1 As PureComponents.EntrySet.Lists.MultiListFlag = New PureComponents.EntrySet.Lists.MultiListFlag
        Dim MultiListItemStyle1 As PureComponents.EntrySet.Lists.MultiListItemStyle = New PureComponents.EntrySet.Lists.MultiListItemStyle
        Dim MultiListStyle1 As PureComponents.EntrySet.Lists.MultiListStyle = New PureComponents.EntrySet.Lists.MultiListStyle
        Dim MultiListActionItemStyle1 As PureComponents.EntrySet.Lists.MultiListActionItemStyle = New PureComponents.EntrySet.Lists.MultiListActionItemStyle
        Dim MultiListBackgroundStyle1 As PureComponents.EntrySet.Lists.MultiListBackgroundStyle = New PureComponents.EntrySet.Lists.MultiListBackgroundStyle
        Dim MultiListListStyle1 As PureComponents.EntrySet.Lists.MultiListListStyle = New PureComponents.EntrySet.Lists.MultiListListStyle
        Dim ContextMenuStrings2 As PureComponents.EntrySet.Lists.ContextMenuStrings = New PureComponents.EntrySet.Lists.ContextMenuStrings
        Dim TreeViewStyle2 As PureComponents.EntrySet.Lists.TreeViewStyle = New PureComponents.EntrySet.Lists.TreeViewStyle
        Dim NodeStyle2 As PureComponents.EntrySet.Lists.NodeStyle = New PureComponents.EntrySet.Lists.NodeStyle
        Dim CheckBoxStyle13 As PureComponents.EntrySet.Lists.CheckBoxStyle = New PureComponents.EntrySet.Lists.CheckBoxStyle
        Dim ExpandBoxStyle2 As PureComponents.EntrySet.Lists.ExpandBoxStyle = New PureComponents.EntrySet.Lists.ExpandBoxStyle
        Dim NodeTooltipStyle2 As PureComponents.EntrySet.Lists.NodeTooltipStyle = New PureComponents.EntrySet.Lists.NodeTooltipStyle
        Dim LabelStyle3 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim GroupBoxStyle3 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle
        Dim GroupBoxHeaderStyle3 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle
        Dim ContainerPanelStyle4 As PureComponents.EntrySet.Controls.ContainerPanelStyle = New PureComponents.EntrySet.Controls.ContainerPanelStyle
        Dim CheckBoxStyle14 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle12 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle12 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle15 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle13 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle13 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle16 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle14 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle14 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim ContainerPanelStyle5 As PureComponents.EntrySet.Controls.ContainerPanelStyle = New PureComponents.EntrySet.Controls.ContainerPanelStyle
        Dim CheckBoxStyle17 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle15 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle15 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle18 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle16 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle16 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle19 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle17 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle17 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim ContainerPanelStyle6 As PureComponents.EntrySet.Controls.ContainerPanelStyle = New PureComponents.EntrySet.Controls.ContainerPanelStyle
        Dim CheckBoxStyle20 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle18 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle18 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle21 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle19 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle19 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle22 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle20 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle20 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim GroupBoxStyle4 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle
        Dim GroupBoxHeaderStyle4 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle
        Dim CheckBoxStyle23 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle21 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle21 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim ButtonStyle1 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle
        Dim CheckBoxStyle24 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle22 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle22 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim MarkStyle13 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle14 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip7 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel7 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle6 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle7 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim CheckBoxStyle25 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle23 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle23 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Me.label1 = New PureComponents.EntrySet.Controls.Label
        Me.TabPage2 = New PureComponents.EntrySet.Controls.TabPage
        Me.DirectoriesList = New PureComponents.EntrySet.Lists.TreeView
        Me.ribbonForm1 = New PureComponents.ActionSet.RibbonUI.RibbonForm
        Me.ribbonScrollablePanel1 = New PureComponents.ActionSet.RibbonUI.RibbonScrollablePanel
        Me.ribbonPanel1 = New PureComponents.ActionSet.RibbonUI.RibbonPanel
        Me.ProgressPanel = New PureComponents.EntrySet.Controls.ContainerPanel
        Me.ProgressTitle = New System.Windows.Forms.Label
        Me.CurrentOperation = New System.Windows.Forms.Label
        Me.DirectoryProgressBar = New PureComponents.EntrySet.Controls.SystemProgressBar
        Me.btnPause = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.btnCancel = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.FilesProgressBar = New PureComponents.EntrySet.Controls.SystemProgressBar
        Me.MainPanel = New PureComponents.EntrySet.Controls.ContainerPanel
        Me.btnRefresh = New System.Windows.Forms.LinkLabel
        Me.LoadingPanel = New PureComponents.EntrySet.Controls.ContainerPanel
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnStart = New System.Windows.Forms.Label
        Me.RenameAndReplaceGroup = New PureComponents.EntrySet.Controls.GroupBox
        Me.chkUseSameLength = New PureComponents.EntrySet.Controls.CheckBox
        Me.txtReplceByText = New PureComponents.EntrySet.Controls.EditBox
        Me.txtReplaceText = New PureComponents.EntrySet.Controls.EditBox
        Me.label4 = New PureComponents.EntrySet.Controls.Label
        Me.rdioDontRename = New PureComponents.EntrySet.Controls.RadioButton
        Me.rdioReplaceOption = New PureComponents.EntrySet.Controls.RadioButton
        Me.rdioRenameOption = New PureComponents.EntrySet.Controls.RadioButton
        Me.txtNewExtension = New PureComponents.EntrySet.Controls.EditBox
        Me.chkChangeFileExtension = New PureComponents.EntrySet.Controls.CheckBox
        Me.txtTextAfterNumber = New PureComponents.EntrySet.Controls.EditBox
        Me.txtTextBeforeNumber = New PureComponents.EntrySet.Controls.EditBox
        Me.chkAddTextAfter = New PureComponents.EntrySet.Controls.CheckBox
        Me.chkAddTextBefore = New PureComponents.EntrySet.Controls.CheckBox
        Me.FoldersGroup = New PureComponents.EntrySet.Controls.GroupBox
        Me.chkRenameFolders = New PureComponents.EntrySet.Controls.CheckBox
        Me.chkUseSameCounter = New PureComponents.EntrySet.Controls.CheckBox
        Me.Tabs = New PureComponents.EntrySet.Controls.TabControl
        Me.TabPage1 = New PureComponents.EntrySet.Controls.TabPage
        Me.btnSelectAll = New System.Windows.Forms.LinkLabel
        Me.btnSelectNone = New System.Windows.Forms.LinkLabel
        Me.chkHideSystems = New PureComponents.EntrySet.Controls.CheckBox
        Me.chkHideHiddens = New PureComponents.EntrySet.Controls.CheckBox
        Me.cmbExtensionsList = New PureComponents.EntrySet.Controls.ComboBox
        Me.FilesList = New PureComponents.EntrySet.Lists.MultiList
        Me.DirectoriesTreeList = New PureComponents.EntrySet.Lists.TreeView
        Me.lblSelectedPath = New PureComponents.EntrySet.Controls.Label
        Me.AttributesGroup = New PureComponents.EntrySet.Controls.GroupBox
        Me.containerPanel3 = New PureComponents.EntrySet.Controls.ContainerPanel
        Me.RdioArchiveRemove = New PureComponents.EntrySet.Controls.RadioButton
        Me.rdioArchiveSet = New PureComponents.EntrySet.Controls.RadioButton
        Me.rdioArchiveNoChange = New PureComponents.EntrySet.Controls.RadioButton
        Me.containerPanel1 = New PureComponents.EntrySet.Controls.ContainerPanel
        Me.rdioHiddenRemove = New PureComponents.EntrySet.Controls.RadioButton
        Me.rdioHiddenSet = New PureComponents.EntrySet.Controls.RadioButton
        Me.rdioHiddenNoChange = New PureComponents.EntrySet.Controls.RadioButton
        Me.containerPanel2 = New PureComponents.EntrySet.Controls.ContainerPanel
        Me.rdioReadOnlyRemove = New PureComponents.EntrySet.Controls.RadioButton
        Me.rdioReadOnlySet = New PureComponents.EntrySet.Controls.RadioButton
        Me.rdioReadOnlyNoChange = New PureComponents.EntrySet.Controls.RadioButton
        Me.VisitAlviRiaWebsite = New System.Windows.Forms.LinkLabel
        Me.label = New System.Windows.Forms.Label
        Me.SettingsGroup = New PureComponents.EntrySet.Controls.GroupBox
        Me.chkOverExisitingFiles = New PureComponents.EntrySet.Controls.CheckBox
        Me.btnSelectCopyPath = New PureComponents.EntrySet.Controls.Button
        Me.rdioSamePlace = New PureComponents.EntrySet.Controls.RadioButton
        Me.txtCopyPath = New PureComponents.EntrySet.Controls.EditBox
        Me.rdioCopyFilesTo = New PureComponents.EntrySet.Controls.RadioButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DirectoriesList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonForm1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ribbonForm1.SuspendLayout()
        CType(Me.ribbonScrollablePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ribbonPanel1.SuspendLayout()
        Me.ProgressPanel.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.LoadingPanel.SuspendLayout()
        Me.RenameAndReplaceGroup.SuspendLayout()
        CType(Me.txtReplceByText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReplaceText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdioDontRename, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdioReplaceOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdioRenameOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTextAfterNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTextBeforeNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FoldersGroup.SuspendLayout()
        CType(Me.Tabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tabs.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.cmbExtensionsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilesList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DirectoriesTreeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSelectedPath, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AttributesGroup.SuspendLayout()
        Me.containerPanel3.SuspendLayout()
        CType(Me.RdioArchiveRemove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdioArchiveSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdioArchiveNoChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.containerPanel1.SuspendLayout()
        CType(Me.rdioHiddenRemove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdioHiddenSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdioHiddenNoChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.containerPanel2.SuspendLayout()
        CType(Me.rdioReadOnlyRemove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdioReadOnlySet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdioReadOnlyNoChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SettingsGroup.SuspendLayout()
        CType(Me.btnSelectCopyPath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdioSamePlace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCopyPath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdioCopyFilesTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'label1
        '
        Me.label1.BackColor = System.Drawing.Color.Transparent
        Me.label1.ForeColor = System.Drawing.Color.Black
        Me.label1.Location = New System.Drawing.Point(522, -2)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(81, 23)
        LabelStyle1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Style = LabelStyle1
        Me.label1.TabIndex = 1
        Me.label1.TabStop = False
        Me.label1.Text = "Filter By"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DirectoriesList)
        Me.TabPage2.Location = New System.Drawing.Point(1, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(863, 316)
        TabControlStyle1.TabButtonStyle = TabButtonStyle1
        Me.TabPage2.Style = TabControlStyle1
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Directories"
        '
        'DirectoriesList
        '
        Me.DirectoriesList.AllowAdding = False
        Me.DirectoriesList.AllowArranging = False
        Me.DirectoriesList.AllowDeleting = False
        Me.DirectoriesList.AllowEditing = False
        Me.DirectoriesList.ContextMenuStrings = ContextMenuStrings1
        Me.DirectoriesList.LabelEdit = False
        Me.DirectoriesList.Location = New System.Drawing.Point(5, 3)
        Me.DirectoriesList.Multiline = False
        Me.DirectoriesList.Name = "DirectoriesList"
        Me.DirectoriesList.Size = New System.Drawing.Size(854, 309)
        Me.DirectoriesList.Sorted = True
        TreeViewStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(244, Byte), Integer))
        NodeStyle1.CheckBoxStyle = CheckBoxStyle1
        NodeStyle1.ExpandBoxStyle = ExpandBoxStyle1
        NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(247, Byte), Integer))
        NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(247, Byte), Integer))
        NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(234, Byte), Integer))
        NodeStyle1.SelectedFillStyle = PureComponents.EntrySet.FillStyle.Linear
        NodeTooltipStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.TooltipStyle = NodeTooltipStyle1
        TreeViewStyle1.NodeStyle = NodeStyle1
        Me.DirectoriesList.Style = TreeViewStyle1
        Me.DirectoriesList.TabIndex = 1
        '
        'ribbonForm1
        '
        Me.ribbonForm1.ClientContainer = Me.ribbonScrollablePanel1
        Me.ribbonForm1.Controls.Add(Me.ribbonScrollablePanel1)
        Me.ribbonForm1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ribbonForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ribbonForm1.Icon = CType(resources.GetObject("ribbonForm1.Icon"), System.Drawing.Image)
        Me.ribbonForm1.Location = New System.Drawing.Point(0, 0)
        Me.ribbonForm1.Name = "ribbonForm1"
        Me.ribbonForm1.ShowButtonBar = False
        Me.ribbonForm1.ShowHelpButton = False
        Me.ribbonForm1.ShowMaximizeButton = False
        Me.ribbonForm1.ShowResizeHandler = False
        Me.ribbonForm1.Size = New System.Drawing.Size(904, 662)
        Me.ribbonForm1.TabIndex = 0
        Me.ribbonForm1.Text = "Crazy Files 2"
        '
        'ribbonScrollablePanel1
        '
        Me.ribbonScrollablePanel1.BackColor = System.Drawing.Color.Transparent
        Me.ribbonScrollablePanel1.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.Transparent
        Me.ribbonScrollablePanel1.InnerControl = Me.ribbonPanel1
        Me.ribbonScrollablePanel1.Location = New System.Drawing.Point(1, 28)
        Me.ribbonScrollablePanel1.Name = "ribbonScrollablePanel1"
        Me.ribbonScrollablePanel1.Size = New System.Drawing.Size(901, 631)
        Me.ribbonScrollablePanel1.TabIndex = 1
        '
        'ribbonPanel1
        '
        Me.ribbonPanel1.BackColor = System.Drawing.Color.Transparent
        Me.ribbonPanel1.Controls.Add(Me.ProgressPanel)
        Me.ribbonPanel1.Controls.Add(Me.MainPanel)
        Me.ribbonPanel1.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.Transparent
        Me.ribbonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.ribbonPanel1.Name = "ribbonPanel1"
        Me.ribbonPanel1.Size = New System.Drawing.Size(901, 631)
        Me.ribbonPanel1.TabIndex = 0
        '
        'ProgressPanel
        '
        Me.ProgressPanel.Border = PureComponents.EntrySet.Controls.ContainerPanelBorder.All
        Me.ProgressPanel.Controls.Add(Me.ProgressTitle)
        Me.ProgressPanel.Controls.Add(Me.CurrentOperation)
        Me.ProgressPanel.Controls.Add(Me.DirectoryProgressBar)
        Me.ProgressPanel.Controls.Add(Me.btnPause)
        Me.ProgressPanel.Controls.Add(Me.btnCancel)
        Me.ProgressPanel.Controls.Add(Me.FilesProgressBar)
        Me.ProgressPanel.Location = New System.Drawing.Point(83, 207)
        Me.ProgressPanel.Name = "ProgressPanel"
        Me.ProgressPanel.Size = New System.Drawing.Size(734, 226)
        ContainerPanelStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(246, Byte), Integer))
        ContainerPanelStyle1.BorderColor = System.Drawing.Color.CornflowerBlue
        ContainerPanelStyle1.BorderStyle = PureComponents.EntrySet.BorderStyle.All
        Me.ProgressPanel.Style = ContainerPanelStyle1
        Me.ProgressPanel.TabIndex = 32
        Me.ProgressPanel.Visible = False
        '
        'ProgressTitle
        '
        Me.ProgressTitle.BackColor = System.Drawing.Color.Transparent
        Me.ProgressTitle.Font = New System.Drawing.Font("Tahoma", 21.0!)
        Me.ProgressTitle.Location = New System.Drawing.Point(18, 15)
        Me.ProgressTitle.Name = "ProgressTitle"
        Me.ProgressTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProgressTitle.Size = New System.Drawing.Size(230, 41)
        Me.ProgressTitle.TabIndex = 16
        Me.ProgressTitle.Text = "Working..."
        '
        'CurrentOperation
        '
        Me.CurrentOperation.BackColor = System.Drawing.Color.Transparent
        Me.CurrentOperation.Location = New System.Drawing.Point(40, 136)
        Me.CurrentOperation.Name = "CurrentOperation"
        Me.CurrentOperation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CurrentOperation.Size = New System.Drawing.Size(670, 39)
        Me.CurrentOperation.TabIndex = 14
        '
        'DirectoryProgressBar
        '
        Me.DirectoryProgressBar.BackColor = System.Drawing.Color.Transparent
        Me.DirectoryProgressBar.Location = New System.Drawing.Point(14, 98)
        Me.DirectoryProgressBar.Name = "DirectoryProgressBar"
        Me.DirectoryProgressBar.Size = New System.Drawing.Size(706, 21)
        Me.DirectoryProgressBar.TabIndex = 13
        Me.DirectoryProgressBar.Text = "systemProgressBar1"
        '
        'btnPause
        '
        Me.btnPause.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnPause.Image = Nothing
        Me.btnPause.Location = New System.Drawing.Point(531, 178)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(75, 23)
        Me.btnPause.TabIndex = 6
        Me.btnPause.Text = "Pause"
        '
        'btnCancel
        '
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCancel.Image = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(618, 178)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'FilesProgressBar
        '
        Me.FilesProgressBar.BackColor = System.Drawing.Color.Transparent
        Me.FilesProgressBar.Location = New System.Drawing.Point(14, 66)
        Me.FilesProgressBar.Name = "FilesProgressBar"
        Me.FilesProgressBar.Size = New System.Drawing.Size(706, 21)
        Me.FilesProgressBar.TabIndex = 4
        Me.FilesProgressBar.Text = "systemProgressBar1"
        '
        'MainPanel
        '
        Me.MainPanel.Border = PureComponents.EntrySet.Controls.ContainerPanelBorder.None
        Me.MainPanel.Controls.Add(Me.btnRefresh)
        Me.MainPanel.Controls.Add(Me.LoadingPanel)
        Me.MainPanel.Controls.Add(Me.btnStart)
        Me.MainPanel.Controls.Add(Me.RenameAndReplaceGroup)
        Me.MainPanel.Controls.Add(Me.FoldersGroup)
        Me.MainPanel.Controls.Add(Me.Tabs)
        Me.MainPanel.Controls.Add(Me.lblSelectedPath)
        Me.MainPanel.Controls.Add(Me.AttributesGroup)
        Me.MainPanel.Controls.Add(Me.VisitAlviRiaWebsite)
        Me.MainPanel.Controls.Add(Me.label)
        Me.MainPanel.Controls.Add(Me.SettingsGroup)
        Me.MainPanel.Location = New System.Drawing.Point(15, 8)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(868, 614)
        ContainerPanelStyle2.BackColor = System.Drawing.Color.Transparent
        ContainerPanelStyle2.BorderColor = System.Drawing.Color.SteelBlue
        ContainerPanelStyle2.BorderStyle = PureComponents.EntrySet.BorderStyle.All
        ContainerPanelStyle2.FadeColor = System.Drawing.Color.Transparent
        ContainerPanelStyle2.FillStyle = PureComponents.EntrySet.FillStyle.Linear
        Me.MainPanel.Style = ContainerPanelStyle2
        Me.MainPanel.TabIndex = 33
        '
        'btnRefresh
        '
        Me.btnRefresh.ActiveLinkColor = System.Drawing.Color.SteelBlue
        Me.btnRefresh.AutoSize = True
        Me.btnRefresh.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btnRefresh.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnRefresh.Location = New System.Drawing.Point(796, 254)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(64, 13)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.TabStop = True
        Me.btnRefresh.Text = "Refresh List"
        '
        'LoadingPanel
        '
        Me.LoadingPanel.Border = PureComponents.EntrySet.Controls.ContainerPanelBorder.All
        Me.LoadingPanel.Controls.Add(Me.Label2)
        Me.LoadingPanel.Location = New System.Drawing.Point(317, 370)
        Me.LoadingPanel.Name = "LoadingPanel"
        Me.LoadingPanel.Size = New System.Drawing.Size(270, 70)
        ContainerPanelStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(246, Byte), Integer))
        ContainerPanelStyle3.BorderColor = System.Drawing.Color.CornflowerBlue
        ContainerPanelStyle3.BorderStyle = PureComponents.EntrySet.BorderStyle.Rounded
        ContainerPanelStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(239, Byte), Integer))
        ContainerPanelStyle3.FillStyle = PureComponents.EntrySet.FillStyle.Radial
        ContainerPanelStyle3.PanelBackground = PureComponents.EntrySet.Controls.ContainerPanelBackground.DarkCloudes
        Me.LoadingPanel.Style = ContainerPanelStyle3
        Me.LoadingPanel.TabIndex = 32
        Me.LoadingPanel.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 19.0!, System.Drawing.FontStyle.Italic)
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(270, 70)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "loading list ..."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnStart
        '
        Me.btnStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStart.Image = My.Resources.Resources.realblue
        Me.btnStart.Location = New System.Drawing.Point(798, 154)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(69, 85)
        Me.btnStart.TabIndex = 2
        '
        'RenameAndReplaceGroup
        '
        Me.RenameAndReplaceGroup.Controls.Add(Me.chkUseSameLength)
        Me.RenameAndReplaceGroup.Controls.Add(Me.txtReplceByText)
        Me.RenameAndReplaceGroup.Controls.Add(Me.txtReplaceText)
        Me.RenameAndReplaceGroup.Controls.Add(Me.label4)
        Me.RenameAndReplaceGroup.Controls.Add(Me.rdioDontRename)
        Me.RenameAndReplaceGroup.Controls.Add(Me.rdioReplaceOption)
        Me.RenameAndReplaceGroup.Controls.Add(Me.rdioRenameOption)
        Me.RenameAndReplaceGroup.Controls.Add(Me.txtNewExtension)
        Me.RenameAndReplaceGroup.Controls.Add(Me.chkChangeFileExtension)
        Me.RenameAndReplaceGroup.Controls.Add(Me.txtTextAfterNumber)
        Me.RenameAndReplaceGroup.Controls.Add(Me.txtTextBeforeNumber)
        Me.RenameAndReplaceGroup.Controls.Add(Me.chkAddTextAfter)
        Me.RenameAndReplaceGroup.Controls.Add(Me.chkAddTextBefore)
        Me.RenameAndReplaceGroup.Location = New System.Drawing.Point(2, 3)
        Me.RenameAndReplaceGroup.Name = "RenameAndReplaceGroup"
        Me.RenameAndReplaceGroup.Size = New System.Drawing.Size(517, 150)
        GroupBoxStyle1.BorderColor = System.Drawing.Color.CornflowerBlue
        GroupBoxStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupBoxHeaderStyle1.BorderColor = System.Drawing.Color.CornflowerBlue
        GroupBoxHeaderStyle1.FadeColor = System.Drawing.Color.CornflowerBlue
        GroupBoxStyle1.HeaderStyle = GroupBoxHeaderStyle1
        Me.RenameAndReplaceGroup.Style = GroupBoxStyle1
        Me.RenameAndReplaceGroup.TabIndex = 17
        Me.RenameAndReplaceGroup.Text = "Rename And Replace"
        '
        'chkUseSameLength
        '
        Me.chkUseSameLength.Description = Nothing
        Me.chkUseSameLength.Location = New System.Drawing.Point(40, 93)
        Me.chkUseSameLength.Name = "chkUseSameLength"
        Me.chkUseSameLength.Size = New System.Drawing.Size(230, 20)
        CheckSignStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle2.CheckStyle = CheckSignStyle1
        CheckBoxStyle2.LabelStyle = CheckBoxLabelStyle1
        Me.chkUseSameLength.Style = CheckBoxStyle2
        Me.chkUseSameLength.TabIndex = 5
        Me.chkUseSameLength.Text = "Make all number same length by adding '0'"
        '
        'txtReplceByText
        '
        Me.txtReplceByText.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.txtReplceByText.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.txtReplceByText.Description = Nothing
        Me.txtReplceByText.Enabled = False
        Me.txtReplceByText.HintText = ""
        Me.txtReplceByText.LeftMark.Style = MarkStyle1
        Me.txtReplceByText.Location = New System.Drawing.Point(313, 120)
        Me.txtReplceByText.MaxLength = 200
        Me.txtReplceByText.Name = "txtReplceByText"
        Me.txtReplceByText.RightMark.Style = MarkStyle2
        ScreenTip1.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip1.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip1.FadeColor = System.Drawing.Color.White
        ScreenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip1.ForeColor = System.Drawing.Color.Black
        Me.txtReplceByText.ScreenTip = ScreenTip1
        Me.txtReplceByText.Size = New System.Drawing.Size(190, 20)
        Me.txtReplceByText.StickyLabel = StickyLabel1
        EditBoxStyle1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        ControlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle1.FadeColor = System.Drawing.Color.White
        EditBoxStyle1.ProgressStyle = ControlProgressStyle1
        Me.txtReplceByText.Style = EditBoxStyle1
        Me.txtReplceByText.TabIndex = 10
        '
        'txtReplaceText
        '
        Me.txtReplaceText.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.txtReplaceText.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.txtReplaceText.Description = Nothing
        Me.txtReplaceText.Enabled = False
        Me.txtReplaceText.HintText = ""
        Me.txtReplaceText.LeftMark.Style = MarkStyle3
        Me.txtReplaceText.Location = New System.Drawing.Point(80, 120)
        Me.txtReplaceText.MaxLength = 200
        Me.txtReplaceText.Name = "txtReplaceText"
        Me.txtReplaceText.RightMark.Style = MarkStyle4
        ScreenTip2.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip2.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip2.FadeColor = System.Drawing.Color.White
        ScreenTip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip2.ForeColor = System.Drawing.Color.Black
        Me.txtReplaceText.ScreenTip = ScreenTip2
        Me.txtReplaceText.Size = New System.Drawing.Size(190, 20)
        Me.txtReplaceText.StickyLabel = StickyLabel2
        EditBoxStyle2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        ControlProgressStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle2.FadeColor = System.Drawing.Color.White
        EditBoxStyle2.ProgressStyle = ControlProgressStyle2
        Me.txtReplaceText.Style = EditBoxStyle2
        Me.txtReplaceText.TabIndex = 9
        '
        'label4
        '
        Me.label4.BackColor = System.Drawing.Color.Transparent
        Me.label4.ForeColor = System.Drawing.Color.Black
        Me.label4.Location = New System.Drawing.Point(280, 122)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(34, 20)
        LabelStyle2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.label4.Style = LabelStyle2
        Me.label4.TabIndex = 26
        Me.label4.TabStop = False
        Me.label4.Text = "With"
        '
        'rdioDontRename
        '
        Me.rdioDontRename.Description = Nothing
        Me.rdioDontRename.Location = New System.Drawing.Point(411, 22)
        Me.rdioDontRename.Name = "rdioDontRename"
        Me.rdioDontRename.Size = New System.Drawing.Size(95, 20)
        CheckSignStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle3.CheckStyle = CheckSignStyle2
        CheckBoxStyle3.LabelStyle = CheckBoxLabelStyle2
        Me.rdioDontRename.Style = CheckBoxStyle3
        Me.rdioDontRename.TabIndex = 11
        Me.rdioDontRename.Text = "Don't Rename"
        '
        'rdioReplaceOption
        '
        Me.rdioReplaceOption.Description = Nothing
        Me.rdioReplaceOption.Location = New System.Drawing.Point(14, 120)
        Me.rdioReplaceOption.Name = "rdioReplaceOption"
        Me.rdioReplaceOption.Size = New System.Drawing.Size(70, 20)
        CheckSignStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle4.CheckStyle = CheckSignStyle3
        CheckBoxStyle4.LabelStyle = CheckBoxLabelStyle3
        Me.rdioReplaceOption.Style = CheckBoxStyle4
        Me.rdioReplaceOption.TabIndex = 8
        Me.rdioReplaceOption.Text = "Replace"
        '
        'rdioRenameOption
        '
        Me.rdioRenameOption.Checked = True
        Me.rdioRenameOption.Description = Nothing
        Me.rdioRenameOption.Location = New System.Drawing.Point(14, 22)
        Me.rdioRenameOption.Name = "rdioRenameOption"
        Me.rdioRenameOption.Size = New System.Drawing.Size(144, 20)
        CheckSignStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle5.CheckStyle = CheckSignStyle4
        CheckBoxStyle5.LabelStyle = CheckBoxLabelStyle4
        Me.rdioRenameOption.Style = CheckBoxStyle5
        Me.rdioRenameOption.TabIndex = 0
        Me.rdioRenameOption.Text = "Rename Using Numbers"
        '
        'txtNewExtension
        '
        Me.txtNewExtension.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.txtNewExtension.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.txtNewExtension.Description = Nothing
        Me.txtNewExtension.Enabled = False
        Me.txtNewExtension.HintText = ""
        Me.txtNewExtension.LeftMark.Style = MarkStyle5
        Me.txtNewExtension.Location = New System.Drawing.Point(433, 93)
        Me.txtNewExtension.MaxLength = 10
        Me.txtNewExtension.Name = "txtNewExtension"
        Me.txtNewExtension.RightMark.Style = MarkStyle6
        ScreenTip3.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip3.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip3.FadeColor = System.Drawing.Color.White
        ScreenTip3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip3.ForeColor = System.Drawing.Color.Black
        Me.txtNewExtension.ScreenTip = ScreenTip3
        Me.txtNewExtension.Size = New System.Drawing.Size(70, 20)
        Me.txtNewExtension.StickyLabel = StickyLabel3
        EditBoxStyle3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        ControlProgressStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle3.FadeColor = System.Drawing.Color.White
        EditBoxStyle3.ProgressStyle = ControlProgressStyle3
        Me.txtNewExtension.Style = EditBoxStyle3
        Me.txtNewExtension.TabIndex = 7
        '
        'chkChangeFileExtension
        '
        Me.chkChangeFileExtension.Description = Nothing
        Me.chkChangeFileExtension.Location = New System.Drawing.Point(294, 93)
        Me.chkChangeFileExtension.Name = "chkChangeFileExtension"
        Me.chkChangeFileExtension.Size = New System.Drawing.Size(145, 20)
        CheckSignStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle6.CheckStyle = CheckSignStyle5
        CheckBoxStyle6.LabelStyle = CheckBoxLabelStyle5
        Me.chkChangeFileExtension.Style = CheckBoxStyle6
        Me.chkChangeFileExtension.TabIndex = 6
        Me.chkChangeFileExtension.Text = "Change Files Extension"
        '
        'txtTextAfterNumber
        '
        Me.txtTextAfterNumber.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.txtTextAfterNumber.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.txtTextAfterNumber.Description = Nothing
        Me.txtTextAfterNumber.Enabled = False
        Me.txtTextAfterNumber.HintText = ""
        Me.txtTextAfterNumber.LeftMark.Style = MarkStyle7
        Me.txtTextAfterNumber.Location = New System.Drawing.Point(177, 68)
        Me.txtTextAfterNumber.MaxLength = 100
        Me.txtTextAfterNumber.Name = "txtTextAfterNumber"
        Me.txtTextAfterNumber.RightMark.Style = MarkStyle8
        ScreenTip4.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip4.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip4.FadeColor = System.Drawing.Color.White
        ScreenTip4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip4.ForeColor = System.Drawing.Color.Black
        Me.txtTextAfterNumber.ScreenTip = ScreenTip4
        Me.txtTextAfterNumber.Size = New System.Drawing.Size(326, 20)
        Me.txtTextAfterNumber.StickyLabel = StickyLabel4
        EditBoxStyle4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        ControlProgressStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle4.FadeColor = System.Drawing.Color.White
        EditBoxStyle4.ProgressStyle = ControlProgressStyle4
        Me.txtTextAfterNumber.Style = EditBoxStyle4
        Me.txtTextAfterNumber.TabIndex = 4
        '
        'txtTextBeforeNumber
        '
        Me.txtTextBeforeNumber.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.txtTextBeforeNumber.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.txtTextBeforeNumber.Description = Nothing
        Me.txtTextBeforeNumber.Enabled = False
        Me.txtTextBeforeNumber.HintText = ""
        Me.txtTextBeforeNumber.LeftMark.Style = MarkStyle9
        Me.txtTextBeforeNumber.Location = New System.Drawing.Point(177, 43)
        Me.txtTextBeforeNumber.MaskInputChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTextBeforeNumber.MaxLength = 0
        Me.txtTextBeforeNumber.Name = "txtTextBeforeNumber"
        Me.txtTextBeforeNumber.RightMark.Style = MarkStyle10
        ScreenTip5.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip5.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip5.FadeColor = System.Drawing.Color.White
        ScreenTip5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip5.ForeColor = System.Drawing.Color.Black
        Me.txtTextBeforeNumber.ScreenTip = ScreenTip5
        Me.txtTextBeforeNumber.Size = New System.Drawing.Size(326, 20)
        Me.txtTextBeforeNumber.StickyLabel = StickyLabel5
        EditBoxStyle5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        ControlProgressStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle5.FadeColor = System.Drawing.Color.White
        EditBoxStyle5.ProgressStyle = ControlProgressStyle5
        Me.txtTextBeforeNumber.Style = EditBoxStyle5
        Me.txtTextBeforeNumber.TabIndex = 2
        '
        'chkAddTextAfter
        '
        Me.chkAddTextAfter.Description = Nothing
        Me.chkAddTextAfter.Location = New System.Drawing.Point(40, 68)
        Me.chkAddTextAfter.Name = "chkAddTextAfter"
        Me.chkAddTextAfter.Size = New System.Drawing.Size(144, 20)
        CheckSignStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle7.CheckStyle = CheckSignStyle6
        CheckBoxStyle7.LabelStyle = CheckBoxLabelStyle6
        Me.chkAddTextAfter.Style = CheckBoxStyle7
        Me.chkAddTextAfter.TabIndex = 3
        Me.chkAddTextAfter.Text = "Add Text After Number"
        '
        'chkAddTextBefore
        '
        Me.chkAddTextBefore.Description = Nothing
        Me.chkAddTextBefore.Location = New System.Drawing.Point(40, 43)
        Me.chkAddTextBefore.Name = "chkAddTextBefore"
        Me.chkAddTextBefore.Size = New System.Drawing.Size(144, 20)
        CheckSignStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle8.CheckStyle = CheckSignStyle7
        CheckBoxStyle8.LabelStyle = CheckBoxLabelStyle7
        Me.chkAddTextBefore.Style = CheckBoxStyle8
        Me.chkAddTextBefore.TabIndex = 1
        Me.chkAddTextBefore.Text = "Add Text Befor Number"
        '
        'FoldersGroup
        '
        Me.FoldersGroup.Controls.Add(Me.chkRenameFolders)
        Me.FoldersGroup.Controls.Add(Me.chkUseSameCounter)
        Me.FoldersGroup.Enabled = False
        Me.FoldersGroup.Location = New System.Drawing.Point(527, 160)
        Me.FoldersGroup.Name = "FoldersGroup"
        Me.FoldersGroup.Size = New System.Drawing.Size(265, 77)
        GroupBoxStyle2.BorderColor = System.Drawing.Color.CornflowerBlue
        GroupBoxStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupBoxHeaderStyle2.BorderColor = System.Drawing.Color.CornflowerBlue
        GroupBoxHeaderStyle2.FadeColor = System.Drawing.Color.CornflowerBlue
        GroupBoxStyle2.HeaderStyle = GroupBoxHeaderStyle2
        Me.FoldersGroup.Style = GroupBoxStyle2
        Me.FoldersGroup.TabIndex = 24
        Me.FoldersGroup.Text = "Folders Options"
        '
        'chkRenameFolders
        '
        Me.chkRenameFolders.Description = Nothing
        Me.chkRenameFolders.Location = New System.Drawing.Point(15, 48)
        Me.chkRenameFolders.Name = "chkRenameFolders"
        Me.chkRenameFolders.Size = New System.Drawing.Size(153, 20)
        CheckSignStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle9.CheckStyle = CheckSignStyle8
        CheckBoxStyle9.LabelStyle = CheckBoxLabelStyle8
        Me.chkRenameFolders.Style = CheckBoxStyle9
        Me.chkRenameFolders.TabIndex = 1
        Me.chkRenameFolders.Text = "Also Rename Folders"
        '
        'chkUseSameCounter
        '
        Me.chkUseSameCounter.Description = Nothing
        Me.chkUseSameCounter.Location = New System.Drawing.Point(15, 27)
        Me.chkUseSameCounter.Name = "chkUseSameCounter"
        Me.chkUseSameCounter.Size = New System.Drawing.Size(176, 20)
        CheckSignStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle10.CheckStyle = CheckSignStyle9
        CheckBoxStyle10.LabelStyle = CheckBoxLabelStyle9
        Me.chkUseSameCounter.Style = CheckBoxStyle10
        Me.chkUseSameCounter.TabIndex = 0
        Me.chkUseSameCounter.Text = "Use Same Counter For All Files"
        '
        'Tabs
        '
        Me.Tabs.CanCloseTabs = False
        Me.Tabs.Controls.Add(Me.TabPage1)
        Me.Tabs.Location = New System.Drawing.Point(3, 251)
        Me.Tabs.Name = "Tabs"
        Me.Tabs.Pages.AddRange(New PureComponents.EntrySet.Controls.TabPage() {Me.TabPage1, Me.TabPage2})
        Me.Tabs.Size = New System.Drawing.Size(865, 339)
        TabControlStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(245, Byte), Integer))
        TabControlStyle2.BorderColor = System.Drawing.Color.CornflowerBlue
        TabControlStyle2.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(236, Byte), Integer))
        TabControlStyle2.HeaderFadeColor = System.Drawing.Color.CornflowerBlue
        TabControlStyle2.SelectedHeaderBackColor = System.Drawing.Color.CornflowerBlue
        TabControlStyle2.SelectedHeaderFadeColor = System.Drawing.Color.RoyalBlue
        TabControlStyle2.SelectedHeaderForeColor = System.Drawing.Color.White
        TabControlStyle2.TabButtonStyle = TabButtonStyle2
        Me.Tabs.Style = TabControlStyle2
        Me.Tabs.TabButtonMode = PureComponents.EntrySet.Controls.TabButtonMode.MouseClick
        Me.Tabs.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnSelectAll)
        Me.TabPage1.Controls.Add(Me.btnSelectNone)
        Me.TabPage1.Controls.Add(Me.chkHideSystems)
        Me.TabPage1.Controls.Add(Me.chkHideHiddens)
        Me.TabPage1.Controls.Add(Me.cmbExtensionsList)
        Me.TabPage1.Controls.Add(Me.FilesList)
        Me.TabPage1.Controls.Add(Me.DirectoriesTreeList)
        Me.TabPage1.Location = New System.Drawing.Point(1, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(863, 316)
        TabControlStyle3.TabButtonStyle = TabButtonStyle3
        Me.TabPage1.Style = TabControlStyle3
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Files"
        '
        'btnSelectAll
        '
        Me.btnSelectAll.AutoSize = True
        Me.btnSelectAll.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectAll.LinkColor = System.Drawing.Color.GhostWhite
        Me.btnSelectAll.Location = New System.Drawing.Point(624, 295)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(50, 13)
        Me.btnSelectAll.TabIndex = 4
        Me.btnSelectAll.TabStop = True
        Me.btnSelectAll.Text = "Select All"
        '
        'btnSelectNone
        '
        Me.btnSelectNone.AutoSize = True
        Me.btnSelectNone.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectNone.LinkColor = System.Drawing.Color.GhostWhite
        Me.btnSelectNone.Location = New System.Drawing.Point(678, 295)
        Me.btnSelectNone.Name = "btnSelectNone"
        Me.btnSelectNone.Size = New System.Drawing.Size(64, 13)
        Me.btnSelectNone.TabIndex = 5
        Me.btnSelectNone.TabStop = True
        Me.btnSelectNone.Text = "Select None"
        '
        'chkHideSystems
        '
        Me.chkHideSystems.Description = Nothing
        Me.chkHideSystems.Location = New System.Drawing.Point(383, 293)
        Me.chkHideSystems.Name = "chkHideSystems"
        Me.chkHideSystems.Size = New System.Drawing.Size(148, 20)
        CheckSignStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle11.CheckStyle = CheckSignStyle10
        CheckBoxStyle11.LabelStyle = CheckBoxLabelStyle10
        Me.chkHideSystems.Style = CheckBoxStyle11
        Me.chkHideSystems.TabIndex = 3
        Me.chkHideSystems.Text = "Don't Show System Files"
        '
        'chkHideHiddens
        '
        Me.chkHideHiddens.Description = Nothing
        Me.chkHideHiddens.Location = New System.Drawing.Point(238, 293)
        Me.chkHideHiddens.Name = "chkHideHiddens"
        Me.chkHideHiddens.Size = New System.Drawing.Size(142, 20)
        CheckSignStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle12.CheckStyle = CheckSignStyle11
        CheckBoxStyle12.LabelStyle = CheckBoxLabelStyle11
        Me.chkHideHiddens.Style = CheckBoxStyle12
        Me.chkHideHiddens.TabIndex = 2
        Me.chkHideHiddens.Text = "Don't Show Hidden Files"
        '
        'cmbExtensionsList
        '
        Me.cmbExtensionsList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbExtensionsList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbExtensionsList.Description = Nothing
        Mark1.Style = MarkStyle11
        Me.cmbExtensionsList.LeftMark = Mark1
        Me.cmbExtensionsList.Location = New System.Drawing.Point(745, 293)
        Me.cmbExtensionsList.Name = "cmbExtensionsList"
        Me.cmbExtensionsList.ReadOnly = True
        Mark2.Style = MarkStyle12
        Me.cmbExtensionsList.RightMark = Mark2
        Me.cmbExtensionsList.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        ScreenTip6.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip6.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip6.FadeColor = System.Drawing.Color.White
        ScreenTip6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip6.ForeColor = System.Drawing.Color.Black
        Me.cmbExtensionsList.ScreenTip = ScreenTip6
        Me.cmbExtensionsList.Size = New System.Drawing.Size(114, 20)
        Me.cmbExtensionsList.StickyLabel = StickyLabel6
        ComboBoxStyle1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        ComboBoxStyleList1.ItemStyle = ComboBoxStyleListItem1
        ComboBoxStyle1.ListStyle = ComboBoxStyleList1
        ControlProgressStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle6.FadeColor = System.Drawing.Color.White
        ComboBoxStyle1.ProgressStyle = ControlProgressStyle6
        Me.cmbExtensionsList.Style = ComboBoxStyle1
        Me.cmbExtensionsList.TabIndex = 6
        Me.cmbExtensionsList.Text = "Filter By"
        Me.cmbExtensionsList.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FilesList
        '
        MultiListItem1.AllowSelect = False
        MultiListItem1.Description = Nothing
        MultiListItem1.DividerColor = System.Drawing.Color.DarkGray
        MultiListItem1.Flag = MultiListFlag1
        MultiListItem1.Image = Nothing
        MultiListItem1.ShowDivider = True
        MultiListItem1.Style = MultiListItemStyle1
        MultiListItem1.Text = "Action Item"
        Me.FilesList.ActionItem = MultiListItem1
        Me.FilesList.ImageList = Nothing
        Me.FilesList.Location = New System.Drawing.Point(226, 3)
        Me.FilesList.Name = "FilesList"
        Me.FilesList.SelectedValue = Nothing
        Me.FilesList.ShowDescription = False
        Me.FilesList.ShowFlag = False
        Me.FilesList.Size = New System.Drawing.Size(633, 288)
        Me.FilesList.Sorted = True
        MultiListStyle1.ActionItemStyle = MultiListActionItemStyle1
        MultiListStyle1.BackgroundStyle = MultiListBackgroundStyle1
        MultiListStyle1.ListStyle = MultiListListStyle1
        Me.FilesList.Style = MultiListStyle1
        Me.FilesList.TabIndex = 1
        '
        'DirectoriesTreeList
        '
        Me.DirectoriesTreeList.AllowAdding = False
        Me.DirectoriesTreeList.AllowArranging = False
        Me.DirectoriesTreeList.AllowDeleting = False
        Me.DirectoriesTreeList.AllowEditing = False
        Me.DirectoriesTreeList.ContextMenuStrings = ContextMenuStrings2
        Me.DirectoriesTreeList.LabelEdit = False
        Me.DirectoriesTreeList.Location = New System.Drawing.Point(5, 3)
        Me.DirectoriesTreeList.Multiline = False
        Me.DirectoriesTreeList.Name = "DirectoriesTreeList"
        Me.DirectoriesTreeList.Size = New System.Drawing.Size(221, 309)
        Me.DirectoriesTreeList.Sorted = True
        TreeViewStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(244, Byte), Integer))
        TreeViewStyle2.LineStyle = PureComponents.EntrySet.Lists.LineStyle.Solid
        NodeStyle2.CheckBoxStyle = CheckBoxStyle13
        NodeStyle2.ExpandBoxStyle = ExpandBoxStyle2
        NodeStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle2.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(247, Byte), Integer))
        NodeStyle2.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(247, Byte), Integer))
        NodeStyle2.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(234, Byte), Integer))
        NodeStyle2.SelectedFillStyle = PureComponents.EntrySet.FillStyle.Linear
        NodeTooltipStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle2.TooltipStyle = NodeTooltipStyle2
        TreeViewStyle2.NodeStyle = NodeStyle2
        Me.DirectoriesTreeList.Style = TreeViewStyle2
        Me.DirectoriesTreeList.TabIndex = 0
        '
        'lblSelectedPath
        '
        Me.lblSelectedPath.BackColor = System.Drawing.Color.Transparent
        Me.lblSelectedPath.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSelectedPath.Location = New System.Drawing.Point(79, 598)
        Me.lblSelectedPath.Name = "lblSelectedPath"
        Me.lblSelectedPath.Size = New System.Drawing.Size(639, 20)
        LabelStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        LabelStyle3.FadeColor = System.Drawing.Color.Black
        LabelStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSelectedPath.Style = LabelStyle3
        Me.lblSelectedPath.TabIndex = 27
        Me.lblSelectedPath.TabStop = False
        Me.lblSelectedPath.Text = "-"
        Me.lblSelectedPath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblSelectedPath, "Double click to copy to windows clipboard")
        '
        'AttributesGroup
        '
        Me.AttributesGroup.Controls.Add(Me.containerPanel3)
        Me.AttributesGroup.Controls.Add(Me.containerPanel1)
        Me.AttributesGroup.Controls.Add(Me.containerPanel2)
        Me.AttributesGroup.Location = New System.Drawing.Point(527, 3)
        Me.AttributesGroup.Name = "AttributesGroup"
        Me.AttributesGroup.Size = New System.Drawing.Size(340, 150)
        GroupBoxStyle3.BorderColor = System.Drawing.Color.CornflowerBlue
        GroupBoxStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupBoxHeaderStyle3.BorderColor = System.Drawing.Color.CornflowerBlue
        GroupBoxHeaderStyle3.FadeColor = System.Drawing.Color.CornflowerBlue
        GroupBoxStyle3.HeaderStyle = GroupBoxHeaderStyle3
        Me.AttributesGroup.Style = GroupBoxStyle3
        Me.AttributesGroup.TabIndex = 21
        Me.AttributesGroup.Text = "File Attribute"
        '
        'containerPanel3
        '
        Me.containerPanel3.Border = PureComponents.EntrySet.Controls.ContainerPanelBorder.All
        Me.containerPanel3.Controls.Add(Me.RdioArchiveRemove)
        Me.containerPanel3.Controls.Add(Me.rdioArchiveSet)
        Me.containerPanel3.Controls.Add(Me.rdioArchiveNoChange)
        Me.containerPanel3.Location = New System.Drawing.Point(11, 97)
        Me.containerPanel3.Name = "containerPanel3"
        Me.containerPanel3.Size = New System.Drawing.Size(319, 26)
        ContainerPanelStyle4.BackColor = System.Drawing.Color.Transparent
        ContainerPanelStyle4.BorderColor = System.Drawing.Color.CornflowerBlue
        ContainerPanelStyle4.BorderStyle = PureComponents.EntrySet.BorderStyle.All
        ContainerPanelStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.containerPanel3.Style = ContainerPanelStyle4
        Me.containerPanel3.TabIndex = 23
        '
        'RdioArchiveRemove
        '
        Me.RdioArchiveRemove.Description = Nothing
        Me.RdioArchiveRemove.Location = New System.Drawing.Point(198, 3)
        Me.RdioArchiveRemove.Name = "RdioArchiveRemove"
        Me.RdioArchiveRemove.Size = New System.Drawing.Size(120, 20)
        CheckSignStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle14.CheckStyle = CheckSignStyle12
        CheckBoxStyle14.LabelStyle = CheckBoxLabelStyle12
        Me.RdioArchiveRemove.Style = CheckBoxStyle14
        Me.RdioArchiveRemove.TabIndex = 2
        Me.RdioArchiveRemove.Text = "Remove Archive"
        '
        'rdioArchiveSet
        '
        Me.rdioArchiveSet.Description = Nothing
        Me.rdioArchiveSet.Location = New System.Drawing.Point(106, 3)
        Me.rdioArchiveSet.Name = "rdioArchiveSet"
        Me.rdioArchiveSet.Size = New System.Drawing.Size(88, 20)
        CheckSignStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle15.CheckStyle = CheckSignStyle13
        CheckBoxStyle15.LabelStyle = CheckBoxLabelStyle13
        Me.rdioArchiveSet.Style = CheckBoxStyle15
        Me.rdioArchiveSet.TabIndex = 1
        Me.rdioArchiveSet.Text = "Set Archive"
        '
        'rdioArchiveNoChange
        '
        Me.rdioArchiveNoChange.Checked = True
        Me.rdioArchiveNoChange.Description = Nothing
        Me.rdioArchiveNoChange.Location = New System.Drawing.Point(4, 3)
        Me.rdioArchiveNoChange.Name = "rdioArchiveNoChange"
        Me.rdioArchiveNoChange.Size = New System.Drawing.Size(98, 20)
        CheckSignStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle16.CheckStyle = CheckSignStyle14
        CheckBoxStyle16.LabelStyle = CheckBoxLabelStyle14
        Me.rdioArchiveNoChange.Style = CheckBoxStyle16
        Me.rdioArchiveNoChange.TabIndex = 0
        Me.rdioArchiveNoChange.Text = "Do Not Change"
        '
        'containerPanel1
        '
        Me.containerPanel1.Border = PureComponents.EntrySet.Controls.ContainerPanelBorder.All
        Me.containerPanel1.Controls.Add(Me.rdioHiddenRemove)
        Me.containerPanel1.Controls.Add(Me.rdioHiddenSet)
        Me.containerPanel1.Controls.Add(Me.rdioHiddenNoChange)
        Me.containerPanel1.Location = New System.Drawing.Point(11, 39)
        Me.containerPanel1.Name = "containerPanel1"
        Me.containerPanel1.Size = New System.Drawing.Size(319, 26)
        ContainerPanelStyle5.BackColor = System.Drawing.Color.Transparent
        ContainerPanelStyle5.BorderColor = System.Drawing.Color.CornflowerBlue
        ContainerPanelStyle5.BorderStyle = PureComponents.EntrySet.BorderStyle.All
        ContainerPanelStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.containerPanel1.Style = ContainerPanelStyle5
        Me.containerPanel1.TabIndex = 22
        '
        'rdioHiddenRemove
        '
        Me.rdioHiddenRemove.Description = Nothing
        Me.rdioHiddenRemove.Location = New System.Drawing.Point(198, 3)
        Me.rdioHiddenRemove.Name = "rdioHiddenRemove"
        Me.rdioHiddenRemove.Size = New System.Drawing.Size(120, 20)
        CheckSignStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle17.CheckStyle = CheckSignStyle15
        CheckBoxStyle17.LabelStyle = CheckBoxLabelStyle15
        Me.rdioHiddenRemove.Style = CheckBoxStyle17
        Me.rdioHiddenRemove.TabIndex = 2
        Me.rdioHiddenRemove.Text = "Rmove Hideen"
        '
        'rdioHiddenSet
        '
        Me.rdioHiddenSet.Description = Nothing
        Me.rdioHiddenSet.Location = New System.Drawing.Point(106, 3)
        Me.rdioHiddenSet.Name = "rdioHiddenSet"
        Me.rdioHiddenSet.Size = New System.Drawing.Size(88, 20)
        CheckSignStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle18.CheckStyle = CheckSignStyle16
        CheckBoxStyle18.LabelStyle = CheckBoxLabelStyle16
        Me.rdioHiddenSet.Style = CheckBoxStyle18
        Me.rdioHiddenSet.TabIndex = 1
        Me.rdioHiddenSet.Text = "Set Hidden"
        '
        'rdioHiddenNoChange
        '
        Me.rdioHiddenNoChange.Checked = True
        Me.rdioHiddenNoChange.Description = Nothing
        Me.rdioHiddenNoChange.Location = New System.Drawing.Point(4, 3)
        Me.rdioHiddenNoChange.Name = "rdioHiddenNoChange"
        Me.rdioHiddenNoChange.Size = New System.Drawing.Size(98, 20)
        CheckSignStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle19.CheckStyle = CheckSignStyle17
        CheckBoxStyle19.LabelStyle = CheckBoxLabelStyle17
        Me.rdioHiddenNoChange.Style = CheckBoxStyle19
        Me.rdioHiddenNoChange.TabIndex = 0
        Me.rdioHiddenNoChange.Text = "Do Not Change"
        '
        'containerPanel2
        '
        Me.containerPanel2.Border = PureComponents.EntrySet.Controls.ContainerPanelBorder.All
        Me.containerPanel2.Controls.Add(Me.rdioReadOnlyRemove)
        Me.containerPanel2.Controls.Add(Me.rdioReadOnlySet)
        Me.containerPanel2.Controls.Add(Me.rdioReadOnlyNoChange)
        Me.containerPanel2.Location = New System.Drawing.Point(11, 68)
        Me.containerPanel2.Name = "containerPanel2"
        Me.containerPanel2.Size = New System.Drawing.Size(319, 26)
        ContainerPanelStyle6.BackColor = System.Drawing.Color.Transparent
        ContainerPanelStyle6.BorderColor = System.Drawing.Color.CornflowerBlue
        ContainerPanelStyle6.BorderStyle = PureComponents.EntrySet.BorderStyle.All
        ContainerPanelStyle6.FadeColor = System.Drawing.Color.Transparent
        ContainerPanelStyle6.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        Me.containerPanel2.Style = ContainerPanelStyle6
        Me.containerPanel2.TabIndex = 22
        '
        'rdioReadOnlyRemove
        '
        Me.rdioReadOnlyRemove.Description = Nothing
        Me.rdioReadOnlyRemove.Location = New System.Drawing.Point(198, 3)
        Me.rdioReadOnlyRemove.Name = "rdioReadOnlyRemove"
        Me.rdioReadOnlyRemove.Size = New System.Drawing.Size(120, 20)
        CheckSignStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle20.CheckStyle = CheckSignStyle18
        CheckBoxStyle20.LabelStyle = CheckBoxLabelStyle18
        Me.rdioReadOnlyRemove.Style = CheckBoxStyle20
        Me.rdioReadOnlyRemove.TabIndex = 2
        Me.rdioReadOnlyRemove.Text = "Remove ReadOnly"
        '
        'rdioReadOnlySet
        '
        Me.rdioReadOnlySet.Description = Nothing
        Me.rdioReadOnlySet.Location = New System.Drawing.Point(106, 3)
        Me.rdioReadOnlySet.Name = "rdioReadOnlySet"
        Me.rdioReadOnlySet.Size = New System.Drawing.Size(90, 20)
        CheckSignStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle21.CheckStyle = CheckSignStyle19
        CheckBoxStyle21.LabelStyle = CheckBoxLabelStyle19
        Me.rdioReadOnlySet.Style = CheckBoxStyle21
        Me.rdioReadOnlySet.TabIndex = 1
        Me.rdioReadOnlySet.Text = "Set ReadOnly"
        '
        'rdioReadOnlyNoChange
        '
        Me.rdioReadOnlyNoChange.Checked = True
        Me.rdioReadOnlyNoChange.Description = Nothing
        Me.rdioReadOnlyNoChange.Location = New System.Drawing.Point(4, 3)
        Me.rdioReadOnlyNoChange.Name = "rdioReadOnlyNoChange"
        Me.rdioReadOnlyNoChange.Size = New System.Drawing.Size(98, 20)
        CheckSignStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle22.CheckStyle = CheckSignStyle20
        CheckBoxStyle22.LabelStyle = CheckBoxLabelStyle20
        Me.rdioReadOnlyNoChange.Style = CheckBoxStyle22
        Me.rdioReadOnlyNoChange.TabIndex = 0
        Me.rdioReadOnlyNoChange.Text = "Do Not Change"
        '
        'VisitAlviRiaWebsite
        '
        Me.VisitAlviRiaWebsite.ActiveLinkColor = System.Drawing.Color.DodgerBlue
        Me.VisitAlviRiaWebsite.AutoSize = True
        Me.VisitAlviRiaWebsite.LinkColor = System.Drawing.Color.SteelBlue
        Me.VisitAlviRiaWebsite.Location = New System.Drawing.Point(739, 601)
        Me.VisitAlviRiaWebsite.Name = "VisitAlviRiaWebsite"
        Me.VisitAlviRiaWebsite.Size = New System.Drawing.Size(127, 13)
        Me.VisitAlviRiaWebsite.TabIndex = 3
        Me.VisitAlviRiaWebsite.TabStop = True
        Me.VisitAlviRiaWebsite.Text = "Visit AlviRia Website"
        '
        'label
        '
        Me.label.AutoSize = True
        Me.label.Location = New System.Drawing.Point(6, 600)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(77, 13)
        Me.label.TabIndex = 3
        Me.label.Text = "Selected path:"
        '
        'SettingsGroup
        '
        Me.SettingsGroup.Controls.Add(Me.chkOverExisitingFiles)
        Me.SettingsGroup.Controls.Add(Me.btnSelectCopyPath)
        Me.SettingsGroup.Controls.Add(Me.rdioSamePlace)
        Me.SettingsGroup.Controls.Add(Me.txtCopyPath)
        Me.SettingsGroup.Controls.Add(Me.rdioCopyFilesTo)
        Me.SettingsGroup.Location = New System.Drawing.Point(2, 160)
        Me.SettingsGroup.Name = "SettingsGroup"
        Me.SettingsGroup.Size = New System.Drawing.Size(517, 77)
        GroupBoxStyle4.BorderColor = System.Drawing.Color.CornflowerBlue
        GroupBoxStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupBoxHeaderStyle4.BorderColor = System.Drawing.Color.CornflowerBlue
        GroupBoxHeaderStyle4.FadeColor = System.Drawing.Color.CornflowerBlue
        GroupBoxStyle4.HeaderStyle = GroupBoxHeaderStyle4
        Me.SettingsGroup.Style = GroupBoxStyle4
        Me.SettingsGroup.TabIndex = 20
        Me.SettingsGroup.Text = "Settings"
        '
        'chkOverExisitingFiles
        '
        Me.chkOverExisitingFiles.Description = Nothing
        Me.chkOverExisitingFiles.Enabled = False
        Me.chkOverExisitingFiles.Location = New System.Drawing.Point(327, 24)
        Me.chkOverExisitingFiles.Name = "chkOverExisitingFiles"
        Me.chkOverExisitingFiles.Size = New System.Drawing.Size(179, 20)
        CheckSignStyle21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle23.CheckStyle = CheckSignStyle21
        CheckBoxStyle23.LabelStyle = CheckBoxLabelStyle21
        Me.chkOverExisitingFiles.Style = CheckBoxStyle23
        Me.chkOverExisitingFiles.TabIndex = 4
        Me.chkOverExisitingFiles.Text = "Overwrite On The Existing Files"
        '
        'btnSelectCopyPath
        '
        Me.btnSelectCopyPath.Description = Nothing
        Me.btnSelectCopyPath.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSelectCopyPath.Enabled = False
        Me.btnSelectCopyPath.Location = New System.Drawing.Point(481, 47)
        Me.btnSelectCopyPath.Name = "btnSelectCopyPath"
        Me.btnSelectCopyPath.Size = New System.Drawing.Size(23, 20)
        ButtonStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonStyle1.BorderColor = System.Drawing.Color.Gray
        ButtonStyle1.FadeColor = System.Drawing.Color.Gainsboro
        ButtonStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ButtonStyle1.Theme = PureComponents.EntrySet.Controls.ButtonTheme.Simple
        Me.btnSelectCopyPath.Style = ButtonStyle1
        Me.btnSelectCopyPath.TabIndex = 3
        Me.btnSelectCopyPath.Text = "..."
        '
        'rdioSamePlace
        '
        Me.rdioSamePlace.Checked = True
        Me.rdioSamePlace.Description = Nothing
        Me.rdioSamePlace.Location = New System.Drawing.Point(14, 24)
        Me.rdioSamePlace.Name = "rdioSamePlace"
        Me.rdioSamePlace.Size = New System.Drawing.Size(192, 20)
        CheckSignStyle22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle24.CheckStyle = CheckSignStyle22
        CheckBoxStyle24.LabelStyle = CheckBoxLabelStyle22
        Me.rdioSamePlace.Style = CheckBoxStyle24
        Me.rdioSamePlace.TabIndex = 0
        Me.rdioSamePlace.Text = "Make Changes in The Same Place"
        '
        'txtCopyPath
        '
        Me.txtCopyPath.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.txtCopyPath.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.txtCopyPath.Description = Nothing
        Me.txtCopyPath.Enabled = False
        Me.txtCopyPath.HintText = ""
        Me.txtCopyPath.LeftMark.Style = MarkStyle13
        Me.txtCopyPath.Location = New System.Drawing.Point(80, 47)
        Me.txtCopyPath.Name = "txtCopyPath"
        Me.txtCopyPath.ReadOnly = True
        Me.txtCopyPath.RightMark.Style = MarkStyle14
        ScreenTip7.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip7.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip7.FadeColor = System.Drawing.Color.White
        ScreenTip7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip7.ForeColor = System.Drawing.Color.Black
        Me.txtCopyPath.ScreenTip = ScreenTip7
        Me.txtCopyPath.Size = New System.Drawing.Size(404, 20)
        Me.txtCopyPath.StickyLabel = StickyLabel7
        EditBoxStyle6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        ControlProgressStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle7.FadeColor = System.Drawing.Color.White
        EditBoxStyle6.ProgressStyle = ControlProgressStyle7
        Me.txtCopyPath.Style = EditBoxStyle6
        Me.txtCopyPath.TabIndex = 2
        '
        'rdioCopyFilesTo
        '
        Me.rdioCopyFilesTo.Description = Nothing
        Me.rdioCopyFilesTo.Location = New System.Drawing.Point(14, 47)
        Me.rdioCopyFilesTo.Name = "rdioCopyFilesTo"
        Me.rdioCopyFilesTo.Size = New System.Drawing.Size(69, 20)
        CheckSignStyle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(129, Byte), Integer))
        CheckBoxStyle25.CheckStyle = CheckSignStyle23
        CheckBoxStyle25.LabelStyle = CheckBoxLabelStyle23
        Me.rdioCopyFilesTo.Style = CheckBoxStyle25
        Me.rdioCopyFilesTo.TabIndex = 1
        Me.rdioCopyFilesTo.Text = "Copy To"
        '
        'MainScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 662)
        Me.Controls.Add(Me.ribbonForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainScreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crazy Files 2"
        CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DirectoriesList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonForm1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ribbonForm1.ResumeLayout(False)
        CType(Me.ribbonScrollablePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ribbonPanel1.ResumeLayout(False)
        Me.ProgressPanel.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        Me.LoadingPanel.ResumeLayout(False)
        Me.RenameAndReplaceGroup.ResumeLayout(False)
        CType(Me.txtReplceByText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReplaceText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdioDontRename, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdioReplaceOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdioRenameOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNewExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTextAfterNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTextBeforeNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FoldersGroup.ResumeLayout(False)
        CType(Me.Tabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tabs.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.cmbExtensionsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilesList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DirectoriesTreeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSelectedPath, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AttributesGroup.ResumeLayout(False)
        Me.containerPanel3.ResumeLayout(False)
        CType(Me.RdioArchiveRemove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdioArchiveSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdioArchiveNoChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.containerPanel1.ResumeLayout(False)
        CType(Me.rdioHiddenRemove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdioHiddenSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdioHiddenNoChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.containerPanel2.ResumeLayout(False)
        CType(Me.rdioReadOnlyRemove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdioReadOnlySet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdioReadOnlyNoChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SettingsGroup.ResumeLayout(False)
        CType(Me.btnSelectCopyPath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdioSamePlace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCopyPath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdioCopyFilesTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPage2 As PureComponents.EntrySet.Controls.TabPage
    Friend WithEvents DirectoriesList As PureComponents.EntrySet.Lists.TreeView
    Friend WithEvents label1 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents ribbonScrollablePanel1 As PureComponents.ActionSet.RibbonUI.RibbonScrollablePanel
    Friend WithEvents ribbonPanel1 As PureComponents.ActionSet.RibbonUI.RibbonPanel
    Friend WithEvents ProgressPanel As PureComponents.EntrySet.Controls.ContainerPanel
    Friend WithEvents ProgressTitle As System.Windows.Forms.Label
    Friend WithEvents DirectoryProgressBar As PureComponents.EntrySet.Controls.SystemProgressBar
    Friend WithEvents btnPause As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents btnCancel As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents FilesProgressBar As PureComponents.EntrySet.Controls.SystemProgressBar
    Friend WithEvents MainPanel As PureComponents.EntrySet.Controls.ContainerPanel
    Friend WithEvents RenameAndReplaceGroup As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents chkUseSameLength As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents txtReplceByText As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents txtReplaceText As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents label4 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents rdioReplaceOption As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdioRenameOption As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents txtNewExtension As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents chkChangeFileExtension As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents txtTextAfterNumber As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents txtTextBeforeNumber As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents chkAddTextAfter As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents chkAddTextBefore As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents FoldersGroup As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents chkRenameFolders As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents chkUseSameCounter As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents Tabs As PureComponents.EntrySet.Controls.TabControl
    Friend WithEvents TabPage1 As PureComponents.EntrySet.Controls.TabPage
    Friend WithEvents btnSelectAll As System.Windows.Forms.LinkLabel
    Friend WithEvents btnSelectNone As System.Windows.Forms.LinkLabel
    Friend WithEvents chkHideSystems As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents chkHideHiddens As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents cmbExtensionsList As PureComponents.EntrySet.Controls.ComboBox
    Friend WithEvents DirectoriesTreeList As PureComponents.EntrySet.Lists.TreeView
    Friend WithEvents lblSelectedPath As PureComponents.EntrySet.Controls.Label
    Friend WithEvents AttributesGroup As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents containerPanel3 As PureComponents.EntrySet.Controls.ContainerPanel
    Friend WithEvents RdioArchiveRemove As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdioArchiveSet As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdioArchiveNoChange As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents containerPanel1 As PureComponents.EntrySet.Controls.ContainerPanel
    Friend WithEvents rdioHiddenRemove As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdioHiddenSet As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdioHiddenNoChange As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents containerPanel2 As PureComponents.EntrySet.Controls.ContainerPanel
    Friend WithEvents rdioReadOnlyRemove As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdioReadOnlySet As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdioReadOnlyNoChange As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents VisitAlviRiaWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents SettingsGroup As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents btnSelectCopyPath As PureComponents.EntrySet.Controls.Button
    Friend WithEvents rdioCopyFilesTo As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdioSamePlace As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents txtCopyPath As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents ribbonForm1 As PureComponents.ActionSet.RibbonUI.RibbonForm
    Friend WithEvents btnStart As System.Windows.Forms.Label
    Friend WithEvents rdioDontRename As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents chkOverExisitingFiles As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents LoadingPanel As PureComponents.EntrySet.Controls.ContainerPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnRefresh As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents FilesList As PureComponents.EntrySet.Lists.MultiList
    Friend WithEvents CurrentOperation As System.Windows.Forms.Label
End Class
