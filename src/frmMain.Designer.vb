<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MainBar = New DevComponents.DotNetBar.Bar
        Me.AboutMenuItem = New DevComponents.DotNetBar.ButtonItem
        Me.AboutSuperCopyItem = New DevComponents.DotNetBar.ButtonItem
        Me.WebsiteItem = New DevComponents.DotNetBar.ButtonItem
        Me.ProductForumItem = New DevComponents.DotNetBar.ButtonItem
        Me.CheckForUpdatesItem = New DevComponents.DotNetBar.ButtonItem
        Me.ReportBugItem = New DevComponents.DotNetBar.ButtonItem
        Me.SavedSchemesItem = New DevComponents.DotNetBar.ButtonItem
        Me.SchemePlaceholderItem = New DevComponents.DotNetBar.ButtonItem
        Me.SavedSchemesWindowItem = New DevComponents.DotNetBar.ButtonItem
        Me.CancelItem = New DevComponents.DotNetBar.ButtonItem
        Me.PauseItem = New DevComponents.DotNetBar.ButtonItem
        Me.ViewLogItem = New DevComponents.DotNetBar.ButtonItem
        Me.DonateItem = New DevComponents.DotNetBar.ButtonItem
        Me.DeveloperForumItem = New DevComponents.DotNetBar.ButtonItem
        Me.ToolBar = New DevComponents.DotNetBar.Bar
        Me.StatusLabelItem = New DevComponents.DotNetBar.LabelItem
        Me.TotalLabelItem = New DevComponents.DotNetBar.LabelItem
        Me.LimitSpeedItem = New DevComponents.DotNetBar.CheckBoxItem
        Me.BarManager = New DevComponents.DotNetBar.DotNetBarManager(Me.components)
        Me.TopDockSite = New DevComponents.DotNetBar.DockSite
        Me.BottomDockSite = New DevComponents.DotNetBar.DockSite
        Me.LeftDockSite = New DevComponents.DotNetBar.DockSite
        Me.ContentDockSite = New DevComponents.DotNetBar.DockSite
        Me.ToolDockSite = New DevComponents.DotNetBar.DockSite
        Me.FooterDockSite = New DevComponents.DotNetBar.DockSite
        Me.HeaderDockSite = New DevComponents.DotNetBar.DockSite
        Me.RightDockSite = New DevComponents.DotNetBar.DockSite
        Me.DestinationBrowser = New System.Windows.Forms.FolderBrowserDialog
        Me.IncludeSubfoldersCheck = New System.Windows.Forms.CheckBox
        Me.OverwriteRadio = New System.Windows.Forms.RadioButton
        Me.VerifyCheck = New System.Windows.Forms.CheckBox
        Me.ShutdownAfterCheck = New System.Windows.Forms.CheckBox
        Me.WeeklyRadio = New System.Windows.Forms.RadioButton
        Me.OnceRadio = New System.Windows.Forms.RadioButton
        Me.ManualRadio = New System.Windows.Forms.RadioButton
        Me.LogEnabledCheck = New System.Windows.Forms.CheckBox
        Me.DestinationPathText = New System.Windows.Forms.TextBox
        Me.SourcePathText = New System.Windows.Forms.TextBox
        Me.MainTabControl = New DevComponents.DotNetBar.TabControl
        Me.MoreTabPanel = New DevComponents.DotNetBar.TabControlPanel
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.DeleteEmptyFilesCheckBox = New System.Windows.Forms.CheckBox
        Me.OverwriteCheckBox = New System.Windows.Forms.CheckBox
        Me.OptionsGroup2 = New System.Windows.Forms.GroupBox
        Me.VerifyCopyCheckBox = New System.Windows.Forms.CheckBox
        Me.PreserveDatesCheckBox = New System.Windows.Forms.CheckBox
        Me.PreserveAttributesCheckBox = New System.Windows.Forms.CheckBox
        Me.CompressCheckBox = New System.Windows.Forms.CheckBox
        Me.EncryptCheckBox = New System.Windows.Forms.CheckBox
        Me.SkipHiddenCheckBox = New System.Windows.Forms.CheckBox
        Me.SkipSystemCheckBox = New System.Windows.Forms.CheckBox
        Me.ShutdownAfterCheckBox = New System.Windows.Forms.CheckBox
        Me.NotifyCheckBox = New System.Windows.Forms.CheckBox
        Me.ScheduleCheckBox = New System.Windows.Forms.CheckBox
        Me.ScheduleGroup = New System.Windows.Forms.GroupBox
        Me.HelpLink = New System.Windows.Forms.LinkLabel
        Me.WebsiteLink = New System.Windows.Forms.LinkLabel
        Me.SourceRadioButton = New System.Windows.Forms.RadioButton
        Me.TargetRadioButton = New System.Windows.Forms.RadioButton
        Me.SourcePathTextBox = New System.Windows.Forms.TextBox
        Me.SourceBrowseIcon = New System.Windows.Forms.PictureBox
        Me.TargetPathTextBox = New System.Windows.Forms.TextBox
        Me.TargetBrowseIcon = New System.Windows.Forms.PictureBox
        Me.MoreTab = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.ExclusionCriteriaTabPanel = New DevComponents.DotNetBar.TabControlPanel
        Me.StatusPanel = New System.Windows.Forms.Panel
        Me.FilterGroup = New System.Windows.Forms.GroupBox
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker
        Me.UseDateRangeCheckBox = New System.Windows.Forms.CheckBox
        Me.LimitSizeCheckBox = New System.Windows.Forms.CheckBox
        Me.SizeLimitLabel = New System.Windows.Forms.Label
        Me.SizeLimitInput = New System.Windows.Forms.NumericUpDown
        Me.RetryFailedCheckBox = New System.Windows.Forms.CheckBox
        Me.RetryCountLabel = New System.Windows.Forms.Label
        Me.RetryCountInput = New System.Windows.Forms.NumericUpDown
        Me.BufferCheckBox = New System.Windows.Forms.CheckBox
        Me.BufferGroup = New System.Windows.Forms.GroupBox
        Me.ModifiedAfterPicker = New System.Windows.Forms.DateTimePicker
        Me.ModifiedBeforePicker = New System.Windows.Forms.DateTimePicker
        Me.BufferSizeLabel = New System.Windows.Forms.Label
        Me.BufferSizeInput = New System.Windows.Forms.NumericUpDown
        Me.ThreadCountLabel = New System.Windows.Forms.Label
        Me.ThreadCountInput = New System.Windows.Forms.NumericUpDown
        Me.ThrottleCheckBox = New System.Windows.Forms.CheckBox
        Me.ChecksumCheckBox = New System.Windows.Forms.CheckBox
        Me.LogCheckBox = New System.Windows.Forms.CheckBox
        Me.ConfirmCheckBox = New System.Windows.Forms.CheckBox
        Me.DelayInput = New System.Windows.Forms.NumericUpDown
        Me.DelayEnabledCheckBox = New System.Windows.Forms.CheckBox
        Me.DelayLabel = New System.Windows.Forms.Label
        Me.LogGroup2 = New System.Windows.Forms.GroupBox
        Me.JobListBox = New System.Windows.Forms.ListBox
        Me.StartButton = New System.Windows.Forms.Button
        Me.ExcludeDeleteButton = New System.Windows.Forms.Button
        Me.IncludeEnabledCheckBox = New System.Windows.Forms.CheckBox
        Me.IncludeMaxSizeInput = New System.Windows.Forms.NumericUpDown
        Me.IncludeGroup = New System.Windows.Forms.GroupBox
        Me.IncludeListBox = New System.Windows.Forms.ListBox
        Me.IncludeAddButton = New System.Windows.Forms.Button
        Me.IncludeDeleteButton = New System.Windows.Forms.Button
        Me.IncludeMaxSizeLabel = New System.Windows.Forms.Label
        Me.CaseSensitiveCheckBox = New System.Windows.Forms.CheckBox
        Me.PatternGroup = New System.Windows.Forms.GroupBox
        Me.PatternListBox = New System.Windows.Forms.ListBox
        Me.PatternAddButton = New System.Windows.Forms.Button
        Me.PatternDeleteButton = New System.Windows.Forms.Button
        Me.ExcludeCaseSensitiveCheckBox = New System.Windows.Forms.CheckBox
        Me.RadFilesCheckBox = New System.Windows.Forms.CheckBox
        Me.ExclusionCriteriaTab = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.FoldersTabPanel = New DevComponents.DotNetBar.TabControlPanel
        Me.SourcePanel = New System.Windows.Forms.Panel
        Me.SourceGroup = New System.Windows.Forms.GroupBox
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.CompressCheck = New System.Windows.Forms.CheckBox
        Me.ScheduleGroup2 = New System.Windows.Forms.GroupBox
        Me.ScheduleLabel = New System.Windows.Forms.Label
        Me.ScheduleEnabledCheck = New System.Windows.Forms.CheckBox
        Me.ThreadCountInput2 = New System.Windows.Forms.NumericUpDown
        Me.DailyRadio = New System.Windows.Forms.RadioButton
        Me.IntervalInput = New System.Windows.Forms.NumericUpDown
        Me.LogGroup = New System.Windows.Forms.GroupBox
        Me.StatusIconPicture = New System.Windows.Forms.PictureBox
        Me.WarningIconPicture = New System.Windows.Forms.PictureBox
        Me.DestinationLabel = New System.Windows.Forms.Label
        Me.SourceLabel = New System.Windows.Forms.Label
        Me.FoldersTab = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        CType(Me.MainBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.MoreTabPanel.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.OptionsGroup2.SuspendLayout()
        Me.ScheduleGroup.SuspendLayout()
        CType(Me.SourceBrowseIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TargetBrowseIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExclusionCriteriaTabPanel.SuspendLayout()
        Me.StatusPanel.SuspendLayout()
        Me.FilterGroup.SuspendLayout()
        CType(Me.SizeLimitInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RetryCountInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BufferGroup.SuspendLayout()
        CType(Me.BufferSizeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThreadCountInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelayInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LogGroup2.SuspendLayout()
        CType(Me.IncludeMaxSizeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IncludeGroup.SuspendLayout()
        Me.PatternGroup.SuspendLayout()
        Me.FoldersTabPanel.SuspendLayout()
        Me.SourcePanel.SuspendLayout()
        Me.SourceGroup.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.ScheduleGroup2.SuspendLayout()
        CType(Me.ThreadCountInput2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntervalInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LogGroup.SuspendLayout()
        CType(Me.StatusIconPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarningIconPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainBar
        '
        Me.MainBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.MainBar.Font = New System.Drawing.Font("Arial", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MainBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.AboutMenuItem, Me.SavedSchemesItem, Me.CancelItem, Me.DonateItem, Me.DeveloperForumItem})
        Me.MainBar.Location = New System.Drawing.Point(0, 0)
        Me.MainBar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MainBar.Name = "MainBar"
        Me.MainBar.Size = New System.Drawing.Size(677, 33)
        Me.MainBar.Stretch = True
        Me.MainBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.MainBar.TabIndex = 25
        Me.MainBar.TabStop = False
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.AutoExpandOnClick = True
        Me.AboutMenuItem.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.AboutMenuItem.Image = CType(resources.GetObject("btnAbout.Image"), System.Drawing.Image)
        Me.AboutMenuItem.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.AboutMenuItem.Name = "AboutMenuItem"
        Me.AboutMenuItem.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.AboutSuperCopyItem, Me.WebsiteItem, Me.ProductForumItem, Me.CheckForUpdatesItem, Me.ReportBugItem})
        Me.AboutMenuItem.Text = "&About"
        '
        'AboutSuperCopyItem
        '
        Me.AboutSuperCopyItem.Name = "AboutSuperCopyItem"
        Me.AboutSuperCopyItem.Text = "About &SuperCopy"
        '
        'WebsiteItem
        '
        Me.WebsiteItem.Name = "WebsiteItem"
        Me.WebsiteItem.Text = "Go to SuperCopy website"
        '
        'ProductForumItem
        '
        Me.ProductForumItem.Name = "ProductForumItem"
        Me.ProductForumItem.Text = "Go to the product forum"
        '
        'CheckForUpdatesItem
        '
        Me.CheckForUpdatesItem.BeginGroup = True
        Me.CheckForUpdatesItem.Name = "CheckForUpdatesItem"
        Me.CheckForUpdatesItem.Text = "Check for new versions"
        '
        'ReportBugItem
        '
        Me.ReportBugItem.Name = "ReportBugItem"
        Me.ReportBugItem.Text = "Report a bug"
        '
        'SavedSchemesItem
        '
        Me.SavedSchemesItem.AutoExpandOnClick = True
        Me.SavedSchemesItem.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.SavedSchemesItem.Image = CType(resources.GetObject("AboutItem.Image"), System.Drawing.Image)
        Me.SavedSchemesItem.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.SavedSchemesItem.Name = "SavedSchemesItem"
        Me.SavedSchemesItem.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SchemePlaceholderItem, Me.SavedSchemesWindowItem})
        Me.SavedSchemesItem.Text = ""
        '
        'SchemePlaceholderItem
        '
        Me.SchemePlaceholderItem.Name = "SchemePlaceholderItem"
        Me.SchemePlaceholderItem.Text = ""
        '
        'SavedSchemesWindowItem
        '
        Me.SavedSchemesWindowItem.BeginGroup = True
        Me.SavedSchemesWindowItem.Name = "SavedSchemesWindowItem"
        Me.SavedSchemesWindowItem.Text = ""
        '
        'CancelItem
        '
        Me.CancelItem.AutoExpandOnClick = True
        Me.CancelItem.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.CancelItem.Image = CType(resources.GetObject("CancelItem.Image"), System.Drawing.Image)
        Me.CancelItem.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.CancelItem.Name = "CancelItem"
        Me.CancelItem.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.PauseItem, Me.ViewLogItem})
        Me.CancelItem.Text = ""
        '
        'PauseItem
        '
        Me.PauseItem.Name = "PauseItem"
        Me.PauseItem.Text = ""
        '
        'ViewLogItem
        '
        Me.ViewLogItem.BeginGroup = True
        Me.ViewLogItem.Name = "ViewLogItem"
        Me.ViewLogItem.Text = ""
        '
        'DonateItem
        '
        Me.DonateItem.BeginGroup = True
        Me.DonateItem.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.DonateItem.Image = CType(resources.GetObject("btnDonate.Image"), System.Drawing.Image)
        Me.DonateItem.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.DonateItem.Name = "DonateItem"
        Me.DonateItem.Text = "Donate"
        '
        'DeveloperForumItem
        '
        Me.DeveloperForumItem.BeginGroup = True
        Me.DeveloperForumItem.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.DeveloperForumItem.Image = CType(resources.GetObject("LanguageItem.Image"), System.Drawing.Image)
        Me.DeveloperForumItem.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.DeveloperForumItem.Name = "DeveloperForumItem"
        Me.DeveloperForumItem.Text = "Go to the developer forum  "
        '
        'ToolBar
        '
        Me.ToolBar.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.ToolBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolBar.Font = New System.Drawing.Font("Arial", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.StatusLabelItem, Me.TotalLabelItem, Me.LimitSpeedItem})
        Me.ToolBar.Location = New System.Drawing.Point(0, 453)
        Me.ToolBar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ToolBar.Name = "ToolBar"
        Me.ToolBar.Size = New System.Drawing.Size(677, 28)
        Me.ToolBar.Stretch = True
        Me.ToolBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ToolBar.TabIndex = 26
        Me.ToolBar.TabStop = False
        '
        'StatusLabelItem
        '
        Me.StatusLabelItem.Name = "StatusLabelItem"
        '
        'TotalLabelItem
        '
        Me.TotalLabelItem.BeginGroup = True
        Me.TotalLabelItem.Name = "TotalLabelItem"
        '
        'LimitSpeedItem
        '
        Me.LimitSpeedItem.BeginGroup = True
        Me.LimitSpeedItem.Name = "LimitSpeedItem"
        Me.LimitSpeedItem.Text = "Limit speed"
        '
        'BarManager
        '
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlV)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlX)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlZ)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlY)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Del)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Ins)
        Me.BarManager.BottomDockSite = Me.TopDockSite
        Me.BarManager.EnableFullSizeDock = False
        Me.BarManager.LeftDockSite = Me.BottomDockSite
        Me.BarManager.ParentForm = Nothing
        Me.BarManager.RightDockSite = Me.LeftDockSite
        Me.BarManager.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BarManager.ToolbarBottomDockSite = Me.ContentDockSite
        Me.BarManager.ToolbarLeftDockSite = Me.ToolDockSite
        Me.BarManager.ToolbarRightDockSite = Me.FooterDockSite
        Me.BarManager.ToolbarTopDockSite = Me.HeaderDockSite
        Me.BarManager.TopDockSite = Me.RightDockSite
        '
        'TopDockSite
        '
        Me.TopDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.TopDockSite.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TopDockSite.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer
        Me.TopDockSite.Location = New System.Drawing.Point(0, 481)
        Me.TopDockSite.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TopDockSite.Name = "TopDockSite"
        Me.TopDockSite.Size = New System.Drawing.Size(677, 0)
        Me.TopDockSite.TabIndex = 30
        Me.TopDockSite.TabStop = False
        '
        'BottomDockSite
        '
        Me.BottomDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.BottomDockSite.Dock = System.Windows.Forms.DockStyle.Left
        Me.BottomDockSite.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer
        Me.BottomDockSite.Location = New System.Drawing.Point(0, 0)
        Me.BottomDockSite.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BottomDockSite.Name = "BottomDockSite"
        Me.BottomDockSite.Size = New System.Drawing.Size(0, 481)
        Me.BottomDockSite.TabIndex = 27
        Me.BottomDockSite.TabStop = False
        '
        'LeftDockSite
        '
        Me.LeftDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.LeftDockSite.Dock = System.Windows.Forms.DockStyle.Right
        Me.LeftDockSite.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer
        Me.LeftDockSite.Location = New System.Drawing.Point(677, 0)
        Me.LeftDockSite.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LeftDockSite.Name = "LeftDockSite"
        Me.LeftDockSite.Size = New System.Drawing.Size(0, 481)
        Me.LeftDockSite.TabIndex = 28
        Me.LeftDockSite.TabStop = False
        '
        'ContentDockSite
        '
        Me.ContentDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.ContentDockSite.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentDockSite.Location = New System.Drawing.Point(0, 481)
        Me.ContentDockSite.Name = "ContentDockSite"
        Me.ContentDockSite.Size = New System.Drawing.Size(677, 0)
        Me.ContentDockSite.TabIndex = 34
        Me.ContentDockSite.TabStop = False
        '
        'ToolDockSite
        '
        Me.ToolDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.ToolDockSite.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolDockSite.Location = New System.Drawing.Point(0, 0)
        Me.ToolDockSite.Name = "ToolDockSite"
        Me.ToolDockSite.Size = New System.Drawing.Size(0, 481)
        Me.ToolDockSite.TabIndex = 31
        Me.ToolDockSite.TabStop = False
        '
        'FooterDockSite
        '
        Me.FooterDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.FooterDockSite.Dock = System.Windows.Forms.DockStyle.Right
        Me.FooterDockSite.Location = New System.Drawing.Point(677, 0)
        Me.FooterDockSite.Name = "FooterDockSite"
        Me.FooterDockSite.Size = New System.Drawing.Size(0, 481)
        Me.FooterDockSite.TabIndex = 32
        Me.FooterDockSite.TabStop = False
        '
        'HeaderDockSite
        '
        Me.HeaderDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.HeaderDockSite.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderDockSite.Location = New System.Drawing.Point(0, 0)
        Me.HeaderDockSite.Name = "HeaderDockSite"
        Me.HeaderDockSite.Size = New System.Drawing.Size(677, 0)
        Me.HeaderDockSite.TabIndex = 33
        Me.HeaderDockSite.TabStop = False
        '
        'RightDockSite
        '
        Me.RightDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.RightDockSite.Dock = System.Windows.Forms.DockStyle.Top
        Me.RightDockSite.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer
        Me.RightDockSite.Location = New System.Drawing.Point(0, 0)
        Me.RightDockSite.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RightDockSite.Name = "RightDockSite"
        Me.RightDockSite.Size = New System.Drawing.Size(677, 0)
        Me.RightDockSite.TabIndex = 0
        Me.RightDockSite.TabStop = False
        '
        'IncludeSubfoldersCheck
        '
        Me.IncludeSubfoldersCheck.AutoSize = True
        Me.BalloonTip1.SetBalloonCaption(Me.IncludeSubfoldersCheck, Nothing)
        Me.BalloonTip1.SetBalloonText(Me.IncludeSubfoldersCheck, "If enabled, then if two selected source files have the same name but are stored in" & _
                        " different sourcesubfolders, the second file will not be copied, in order to av" & _
                        "oid possible ambiguities.")
        Me.IncludeSubfoldersCheck.Location = New System.Drawing.Point(24, 26)
        Me.IncludeSubfoldersCheck.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IncludeSubfoldersCheck.Name = "IncludeSubfoldersCheck"
        Me.IncludeSubfoldersCheck.Size = New System.Drawing.Size(488, 21)
        Me.IncludeSubfoldersCheck.TabIndex = 1
        Me.IncludeSubfoldersCheck.Tag = "DetectCollisions"
        Me.IncludeSubfoldersCheck.Text = "Detect near collisions and skip ""newer"" files on collision attempt"
        Me.IncludeSubfoldersCheck.UseVisualStyleBackColor = True
        '
        'OverwriteRadio
        '
        Me.OverwriteRadio.AutoSize = True
        Me.BalloonTip1.SetBalloonCaption(Me.OverwriteRadio, Nothing)
        Me.BalloonTip1.SetBalloonText(Me.OverwriteRadio, "Renames the copied file and appends "" - copy_i"", where i is an integer that increm" & _
                        "ents until SuperCopy calculates a nonexistent file name (var append doesn't com" & _
                        "pare any destination filepath check).")
        Me.OverwriteRadio.Location = New System.Drawing.Point(310, 35)
        Me.OverwriteRadio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OverwriteRadio.Name = "OverwriteRadio"
        Me.OverwriteRadio.Size = New System.Drawing.Size(82, 21)
        Me.OverwriteRadio.TabIndex = 2
        Me.OverwriteRadio.Tag = "Append"
        Me.OverwriteRadio.Text = "Append"
        Me.OverwriteRadio.UseVisualStyleBackColor = True
        '
        'VerifyCheck
        '
        Me.VerifyCheck.AutoSize = True
        Me.BalloonTip1.SetBalloonCaption(Me.VerifyCheck, Nothing)
        Me.BalloonTip1.SetBalloonText(Me.VerifyCheck, "Shows/Hides the window that appears when copying files (different from the progres" & _
                        "s form).")
        Me.VerifyCheck.Location = New System.Drawing.Point(30, 69)
        Me.VerifyCheck.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VerifyCheck.Name = "VerifyCheck"
        Me.VerifyCheck.Size = New System.Drawing.Size(123, 21)
        Me.VerifyCheck.TabIndex = 3
        Me.VerifyCheck.Tag = "ShowCopyMoveForm"
        Me.VerifyCheck.Text = "Show copy form"
        Me.VerifyCheck.UseVisualStyleBackColor = True
        '
        'ShutdownAfterCheck
        '
        Me.ShutdownAfterCheck.AutoSize = True
        Me.BalloonTip1.SetBalloonCaption(Me.ShutdownAfterCheck, Nothing)
        Me.BalloonTip1.SetBalloonText(Me.ShutdownAfterCheck, "Makes SuperCopy play a sound when the copy process is completed.")
        Me.ShutdownAfterCheck.Location = New System.Drawing.Point(50, 58)
        Me.ShutdownAfterCheck.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ShutdownAfterCheck.Name = "ShutdownAfterCheck"
        Me.ShutdownAfterCheck.Size = New System.Drawing.Size(106, 21)
        Me.ShutdownAfterCheck.TabIndex = 2
        Me.ShutdownAfterCheck.Tag = "PlaySound"
        Me.ShutdownAfterCheck.Text = "Play sound"
        Me.ShutdownAfterCheck.UseVisualStyleBackColor = True
        '
        'WeeklyRadio
        '
        Me.WeeklyRadio.AutoSize = True
        Me.BalloonTip1.SetBalloonCaption(Me.WeeklyRadio, Nothing)
        Me.BalloonTip1.SetBalloonText(Me.WeeklyRadio, "Set the song in Windows Sound Control Panel")
        Me.WeeklyRadio.Location = New System.Drawing.Point(309, 24)
        Me.WeeklyRadio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.WeeklyRadio.Name = "WeeklyRadio"
        Me.WeeklyRadio.Size = New System.Drawing.Size(162, 21)
        Me.WeeklyRadio.TabIndex = 1
        Me.WeeklyRadio.Tag = "SoundByWindows"
        Me.WeeklyRadio.Text = "Alert (by Windows)"
        Me.WeeklyRadio.UseVisualStyleBackColor = True
        '
        'OnceRadio
        '
        Me.OnceRadio.AutoSize = True
        Me.BalloonTip1.SetBalloonCaption(Me.OnceRadio, Nothing)
        Me.BalloonTip1.SetBalloonText(Me.OnceRadio, "Confirms overwrite in any case. If checked, this will take priority over the overw" & _
                        "riting of the ""newer"" files.")
        Me.OnceRadio.Location = New System.Drawing.Point(133, 33)
        Me.OnceRadio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OnceRadio.Name = "OnceRadio"
        Me.OnceRadio.Size = New System.Drawing.Size(129, 21)
        Me.OnceRadio.TabIndex = 1
        Me.OnceRadio.Tag = "YesForAll"
        Me.OnceRadio.Text = "Overwrite all files"
        Me.OnceRadio.UseVisualStyleBackColor = True
        '
        'ManualRadio
        '
        Me.ManualRadio.AutoSize = True
        Me.BalloonTip1.SetBalloonCaption(Me.ManualRadio, Nothing)
        Me.BalloonTip1.SetBalloonText(Me.ManualRadio, "If two files have the same name and path, SuperCopy will ignore the copying of the" & _
                        " second file.")
        Me.ManualRadio.Checked = True
        Me.ManualRadio.Location = New System.Drawing.Point(29, 33)
        Me.ManualRadio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ManualRadio.Name = "ManualRadio"
        Me.ManualRadio.Size = New System.Drawing.Size(56, 21)
        Me.ManualRadio.TabIndex = 0
        Me.ManualRadio.TabStop = True
        Me.ManualRadio.Text = "None"
        Me.ManualRadio.UseVisualStyleBackColor = True
        '
        'LogEnabledCheck
        '
        Me.LogEnabledCheck.AutoSize = True
        Me.BalloonTip1.SetBalloonCaption(Me.LogEnabledCheck, Nothing)
        Me.BalloonTip1.SetBalloonText(Me.LogEnabledCheck, "If enabled, SuperCopy will always overwrite destination files when the source co" & _
                        "nterpart is newer.")
        Me.LogEnabledCheck.Location = New System.Drawing.Point(310, 74)
        Me.LogEnabledCheck.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LogEnabledCheck.Name = "LogEnabledCheck"
        Me.LogEnabledCheck.Size = New System.Drawing.Size(120, 21)
        Me.LogEnabledCheck.TabIndex = 4
        Me.LogEnabledCheck.Tag = "AlwaysCopyNewerFiles"
        Me.LogEnabledCheck.Text = "Always copy newer files"
        Me.LogEnabledCheck.UseVisualStyleBackColor = True
        '
        'DestinationPathText
        '
        Me.BalloonTip1.SetBalloonCaption(Me.DestinationPathText, Nothing)
        Me.BalloonTip1.SetBalloonText(Me.DestinationPathText, "")
        Me.DestinationPathText.Location = New System.Drawing.Point(154, 46)
        Me.DestinationPathText.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DestinationPathText.Name = "DestinationPathText"
        Me.DestinationPathText.Size = New System.Drawing.Size(445, 24)
        Me.DestinationPathText.TabIndex = 3
        Me.DestinationPathText.Tag = "SourcepathListbox"
        '
        'SourcePathText
        '
        Me.BalloonTip1.SetBalloonCaption(Me.SourcePathText, Nothing)
        Me.BalloonTip1.SetBalloonText(Me.SourcePathText, "You can insert paths as multipath separated by "";"", e.g., C:\folder1\;C:\folder2\;" & _
                        "D:\foldre3\, etc.")
        Me.SourcePathText.Location = New System.Drawing.Point(154, 15)
        Me.SourcePathText.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SourcePathText.Name = "SourcePathText"
        Me.SourcePathText.Size = New System.Drawing.Size(445, 24)
        Me.SourcePathText.TabIndex = 1
        Me.SourcePathText.Tag = "DestinationPathListbox"
        '
        'MainTabControl
        '
        Me.MainTabControl.CanReorderTabs = True
        Me.MainTabControl.Controls.Add(Me.FoldersTabPanel)
        Me.MainTabControl.Controls.Add(Me.MoreTabPanel)
        Me.MainTabControl.Controls.Add(Me.ExclusionCriteriaTabPanel)
        Me.MainTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabControl.Location = New System.Drawing.Point(0, 33)
        Me.MainTabControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedTabFont = New System.Drawing.Font("Arial", 9.5!, System.Drawing.FontStyle.Bold)
        Me.MainTabControl.SelectedTabIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(677, 420)
        Me.MainTabControl.Style = DevComponents.DotNetBar.eTabStripStyle.VS2005Dock
        Me.MainTabControl.TabIndex = 1
        Me.MainTabControl.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.MainTabControl.Tabs.Add(Me.FoldersTab)
        Me.MainTabControl.Tabs.Add(Me.ExclusionCriteriaTab)
        Me.MainTabControl.Tabs.Add(Me.MoreTab)
        Me.MainTabControl.Text = "MainTabControl"
        '
        'MoreTabPanel
        '
        Me.MoreTabPanel.Controls.Add(Me.ContentPanel)
        Me.MoreTabPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MoreTabPanel.Location = New System.Drawing.Point(0, 28)
        Me.MoreTabPanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MoreTabPanel.Name = "MoreTabPanel"
        Me.MoreTabPanel.Padding = New System.Windows.Forms.Padding(1)
        Me.MoreTabPanel.Size = New System.Drawing.Size(677, 392)
        Me.MoreTabPanel.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.MoreTabPanel.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.MoreTabPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.MoreTabPanel.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.MoreTabPanel.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.MoreTabPanel.Style.GradientAngle = 90
        Me.MoreTabPanel.TabIndex = 2
        Me.MoreTabPanel.TabItem = Me.MoreTab
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.SystemColors.Window
        Me.ContentPanel.Controls.Add(Me.DeleteEmptyFilesCheckBox)
        Me.ContentPanel.Controls.Add(Me.OverwriteCheckBox)
        Me.ContentPanel.Controls.Add(Me.OptionsGroup2)
        Me.ContentPanel.Controls.Add(Me.PreserveAttributesCheckBox)
        Me.ContentPanel.Controls.Add(Me.CompressCheckBox)
        Me.ContentPanel.Controls.Add(Me.EncryptCheckBox)
        Me.ContentPanel.Controls.Add(Me.SkipHiddenCheckBox)
        Me.ContentPanel.Controls.Add(Me.SkipSystemCheckBox)
        Me.ContentPanel.Controls.Add(Me.ShutdownAfterCheckBox)
        Me.ContentPanel.Controls.Add(Me.NotifyCheckBox)
        Me.ContentPanel.Controls.Add(Me.ScheduleCheckBox)
        Me.ContentPanel.Controls.Add(Me.ScheduleGroup)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Location = New System.Drawing.Point(1, 1)
        Me.ContentPanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(675, 390)
        Me.ContentPanel.TabIndex = 0
        '
        'DeleteEmptyFilesCheckBox
        '
        Me.DeleteEmptyFilesCheckBox.AutoSize = True
        Me.DeleteEmptyFilesCheckBox.Location = New System.Drawing.Point(25, 352)
        Me.DeleteEmptyFilesCheckBox.Name = "DeleteEmptyFilesCheckBox"
        Me.DeleteEmptyFilesCheckBox.Size = New System.Drawing.Size(128, 21)
        Me.DeleteEmptyFilesCheckBox.TabIndex = 33
        Me.DeleteEmptyFilesCheckBox.Tag = "AlwaysDeleteEmptyFiles"
        Me.DeleteEmptyFilesCheckBox.Text = "Delete empty files"
        Me.DeleteEmptyFilesCheckBox.UseVisualStyleBackColor = True
        '
        'OverwriteCheckBox
        '
        Me.OverwriteCheckBox.AutoSize = True
        Me.OverwriteCheckBox.Location = New System.Drawing.Point(379, 323)
        Me.OverwriteCheckBox.Name = "OverwriteCheckBox"
        Me.OverwriteCheckBox.Size = New System.Drawing.Size(117, 21)
        Me.OverwriteCheckBox.TabIndex = 32
        Me.OverwriteCheckBox.Tag = "LimitExclusionsToCurrentDirectoryOnly"
        Me.OverwriteCheckBox.Text = "Weak exclusions"
        Me.OverwriteCheckBox.UseVisualStyleBackColor = True
        '
        'OptionsGroup2
        '
        Me.OptionsGroup2.Controls.Add(Me.VerifyCopyCheckBox)
        Me.OptionsGroup2.Controls.Add(Me.PreserveDatesCheckBox)
        Me.OptionsGroup2.Location = New System.Drawing.Point(15, 8)
        Me.OptionsGroup2.Name = "OptionsGroup2"
        Me.OptionsGroup2.Size = New System.Drawing.Size(644, 64)
        Me.OptionsGroup2.TabIndex = 31
        Me.OptionsGroup2.TabStop = False
        Me.OptionsGroup2.Text = "Selection (Applies only to files and folders that would be copied)"
        '
        'VerifyCopyCheckBox
        '
        Me.VerifyCopyCheckBox.AutoSize = True
        Me.VerifyCopyCheckBox.Location = New System.Drawing.Point(30, 29)
        Me.VerifyCopyCheckBox.Name = "VerifyCopyCheckBox"
        Me.VerifyCopyCheckBox.Size = New System.Drawing.Size(219, 21)
        Me.VerifyCopyCheckBox.TabIndex = 14
        Me.VerifyCopyCheckBox.Tag = "LimitInclusionsToCurrentDirectoryOnly"
        Me.VerifyCopyCheckBox.Text = "Strong inclusions can be nested"
        Me.VerifyCopyCheckBox.UseVisualStyleBackColor = True
        '
        'PreserveDatesCheckBox
        '
        Me.PreserveDatesCheckBox.AutoSize = True
        Me.PreserveDatesCheckBox.Location = New System.Drawing.Point(311, 29)
        Me.PreserveDatesCheckBox.Name = "PreserveDatesCheckBox"
        Me.PreserveDatesCheckBox.Size = New System.Drawing.Size(295, 21)
        Me.PreserveDatesCheckBox.TabIndex = 0
        Me.PreserveDatesCheckBox.Tag = "SmartExclude"
        Me.PreserveDatesCheckBox.Text = "Exclude wrongly included smart subfolders"
        Me.PreserveDatesCheckBox.UseVisualStyleBackColor = True
        '
        'PreserveAttributesCheckBox
        '
        Me.PreserveAttributesCheckBox.AutoSize = True
        Me.PreserveAttributesCheckBox.Location = New System.Drawing.Point(25, 323)
        Me.PreserveAttributesCheckBox.Name = "PreserveAttributesCheckBox"
        Me.PreserveAttributesCheckBox.Size = New System.Drawing.Size(179, 21)
        Me.PreserveAttributesCheckBox.TabIndex = 30
        Me.PreserveAttributesCheckBox.Tag = "SmartOverridesExclusions"
        Me.PreserveAttributesCheckBox.Text = "Smart overrides exclusions"
        Me.PreserveAttributesCheckBox.UseVisualStyleBackColor = True
        '
        'CompressCheckBox
        '
        Me.CompressCheckBox.AutoSize = True
        Me.CompressCheckBox.Location = New System.Drawing.Point(379, 294)
        Me.CompressCheckBox.Name = "CompressCheckBox"
        Me.CompressCheckBox.Size = New System.Drawing.Size(144, 21)
        Me.CompressCheckBox.TabIndex = 29
        Me.CompressCheckBox.Tag = "CopyFolderTree"
        Me.CompressCheckBox.Text = "Copy folders only"
        Me.CompressCheckBox.UseVisualStyleBackColor = True
        '
        'EncryptCheckBox
        '
        Me.EncryptCheckBox.AutoSize = True
        Me.EncryptCheckBox.Location = New System.Drawing.Point(379, 265)
        Me.EncryptCheckBox.Name = "EncryptCheckBox"
        Me.EncryptCheckBox.Size = New System.Drawing.Size(147, 21)
        Me.EncryptCheckBox.TabIndex = 28
        Me.EncryptCheckBox.Tag = "CopyEmptyFolders"
        Me.EncryptCheckBox.Text = "Copy empty folders"
        Me.EncryptCheckBox.UseVisualStyleBackColor = True
        '
        'SkipHiddenCheckBox
        '
        Me.SkipHiddenCheckBox.AutoSize = True
        Me.SkipHiddenCheckBox.Location = New System.Drawing.Point(379, 236)
        Me.SkipHiddenCheckBox.Name = "SkipHiddenCheckBox"
        Me.SkipHiddenCheckBox.Size = New System.Drawing.Size(134, 21)
        Me.SkipHiddenCheckBox.TabIndex = 27
        Me.SkipHiddenCheckBox.Tag = "CopyAccompanyingFilesOnly"
        Me.SkipHiddenCheckBox.Text = "Copy to all folders"
        Me.SkipHiddenCheckBox.UseVisualStyleBackColor = True
        '
        'SkipSystemCheckBox
        '
        Me.SkipSystemCheckBox.AutoSize = True
        Me.SkipSystemCheckBox.Location = New System.Drawing.Point(25, 294)
        Me.SkipSystemCheckBox.Name = "SkipSystemCheckBox"
        Me.SkipSystemCheckBox.Size = New System.Drawing.Size(302, 21)
        Me.SkipSystemCheckBox.TabIndex = 26
        Me.SkipSystemCheckBox.Tag = "CopySubfolderContents"
        Me.SkipSystemCheckBox.Text = "Copy to subfolders with the same name only"
        Me.SkipSystemCheckBox.UseVisualStyleBackColor = True
        '
        'ShutdownAfterCheckBox
        '
        Me.ShutdownAfterCheckBox.AutoSize = True
        Me.ShutdownAfterCheckBox.Location = New System.Drawing.Point(25, 265)
        Me.ShutdownAfterCheckBox.Name = "ShutdownAfterCheckBox"
        Me.ShutdownAfterCheckBox.Size = New System.Drawing.Size(273, 21)
        Me.ShutdownAfterCheckBox.TabIndex = 25
        Me.ShutdownAfterCheckBox.Tag = "SmartInclude"
        Me.ShutdownAfterCheckBox.Text = "Include corresponding subfolders smartly"
        Me.ShutdownAfterCheckBox.UseVisualStyleBackColor = True
        '
        'NotifyCheckBox
        '
        Me.NotifyCheckBox.AutoSize = True
        Me.NotifyCheckBox.Location = New System.Drawing.Point(25, 236)
        Me.NotifyCheckBox.Name = "NotifyCheckBox"
        Me.NotifyCheckBox.Size = New System.Drawing.Size(290, 21)
        Me.NotifyCheckBox.TabIndex = 24
        Me.NotifyCheckBox.Tag = "EnableSmartInclude"
        Me.NotifyCheckBox.Text = "Include corresponding subfolders/files"
        Me.NotifyCheckBox.UseVisualStyleBackColor = True
        '
        'ScheduleCheckBox
        '
        Me.ScheduleCheckBox.AutoSize = True
        Me.ScheduleCheckBox.Location = New System.Drawing.Point(30, 77)
        Me.ScheduleCheckBox.Name = "ScheduleCheckBox"
        Me.ScheduleCheckBox.Size = New System.Drawing.Size(112, 21)
        Me.ScheduleCheckBox.TabIndex = 23
        Me.ScheduleCheckBox.Tag = "LogMovedFiles"
        Me.ScheduleCheckBox.Text = "Log moved files"
        Me.ScheduleCheckBox.UseVisualStyleBackColor = True
        '
        'ScheduleGroup
        '
        Me.ScheduleGroup.Controls.Add(Me.HelpLink)
        Me.ScheduleGroup.Controls.Add(Me.WebsiteLink)
        Me.ScheduleGroup.Controls.Add(Me.SourceRadioButton)
        Me.ScheduleGroup.Controls.Add(Me.TargetRadioButton)
        Me.ScheduleGroup.Controls.Add(Me.SourcePathTextBox)
        Me.ScheduleGroup.Controls.Add(Me.SourceBrowseIcon)
        Me.ScheduleGroup.Controls.Add(Me.TargetPathTextBox)
        Me.ScheduleGroup.Controls.Add(Me.TargetBrowseIcon)
        Me.ScheduleGroup.Enabled = False
        Me.ScheduleGroup.Location = New System.Drawing.Point(15, 78)
        Me.ScheduleGroup.Name = "ScheduleGroup"
        Me.ScheduleGroup.Size = New System.Drawing.Size(644, 151)
        Me.ScheduleGroup.TabIndex = 22
        Me.ScheduleGroup.TabStop = False
        '
        'HelpLink
        '
        Me.HelpLink.AutoSize = True
        Me.HelpLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.HelpLink.Location = New System.Drawing.Point(582, 116)
        Me.HelpLink.Name = "HelpLink"
        Me.HelpLink.Size = New System.Drawing.Size(35, 17)
        Me.HelpLink.TabIndex = 12
        Me.HelpLink.TabStop = True
        Me.HelpLink.Text = "more"
        '
        'WebsiteLink
        '
        Me.WebsiteLink.AutoSize = True
        Me.WebsiteLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WebsiteLink.Location = New System.Drawing.Point(582, 58)
        Me.WebsiteLink.Name = "WebsiteLink"
        Me.WebsiteLink.Size = New System.Drawing.Size(35, 17)
        Me.WebsiteLink.TabIndex = 11
        Me.WebsiteLink.TabStop = True
        Me.WebsiteLink.Text = "more"
        '
        'SourceRadioButton
        '
        Me.SourceRadioButton.AutoSize = True
        Me.SourceRadioButton.Location = New System.Drawing.Point(49, 87)
        Me.SourceRadioButton.Name = "SourceRadioButton"
        Me.SourceRadioButton.Size = New System.Drawing.Size(316, 21)
        Me.SourceRadioButton.TabIndex = 10
        Me.SourceRadioButton.Tag = "Fullpath"
        Me.SourceRadioButton.Text = "Display full path, excluding source and drives"
        Me.SourceRadioButton.UseVisualStyleBackColor = True
        '
        'TargetRadioButton
        '
        Me.TargetRadioButton.AutoSize = True
        Me.TargetRadioButton.Checked = True
        Me.TargetRadioButton.Location = New System.Drawing.Point(49, 26)
        Me.TargetRadioButton.Name = "Filenames"
        Me.TargetRadioButton.Size = New System.Drawing.Size(310, 21)
        Me.TargetRadioButton.TabIndex = 9
        Me.TargetRadioButton.TabStop = True
        Me.TargetRadioButton.Tag = "Filenames"
        Me.TargetRadioButton.Text = "Display only file names, without source path"
        Me.TargetRadioButton.UseVisualStyleBackColor = True
        '
        'SourcePathTextBox
        '
        Me.SourcePathTextBox.Location = New System.Drawing.Point(65, 56)
        Me.SourcePathTextBox.Name = "SourcePathTextBox"
        Me.SourcePathTextBox.Size = New System.Drawing.Size(478, 24)
        Me.SourcePathTextBox.TabIndex = 2
        Me.SourcePathTextBox.Tag = "CustomizeFilePathDisplay"
        '
        'SourceBrowseIcon
        '
        Me.SourceBrowseIcon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SourceBrowseIcon.Image = CType(resources.GetObject("pbFullPath.Image"), System.Drawing.Image)
        Me.SourceBrowseIcon.InitialImage = Nothing
        Me.SourceBrowseIcon.Location = New System.Drawing.Point(550, 114)
        Me.SourceBrowseIcon.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SourceBrowseIcon.Name = "SourceBrowseIcon"
        Me.SourceBrowseIcon.Size = New System.Drawing.Size(24, 24)
        Me.SourceBrowseIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SourceBrowseIcon.TabIndex = 8
        Me.SourceBrowseIcon.TabStop = False
        '
        'TargetPathTextBox
        '
        Me.TargetPathTextBox.Location = New System.Drawing.Point(65, 115)
        Me.TargetPathTextBox.Name = "TargetPathTextBox"
        Me.TargetPathTextBox.Size = New System.Drawing.Size(478, 24)
        Me.TargetPathTextBox.TabIndex = 7
        Me.TargetPathTextBox.Tag = "FilenameDisplay"
        '
        'TargetBrowseIcon
        '
        Me.TargetBrowseIcon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TargetBrowseIcon.Image = CType(resources.GetObject("pbFileName.Image"), System.Drawing.Image)
        Me.TargetBrowseIcon.InitialImage = Nothing
        Me.TargetBrowseIcon.Location = New System.Drawing.Point(550, 56)
        Me.TargetBrowseIcon.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TargetBrowseIcon.Name = "TargetBrowseIcon"
        Me.TargetBrowseIcon.Size = New System.Drawing.Size(24, 24)
        Me.TargetBrowseIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TargetBrowseIcon.TabIndex = 5
        Me.TargetBrowseIcon.TabStop = False
        '
        'MoreTab
        '
        Me.MoreTab.AttachedControl = Me.MoreTabPanel
        Me.MoreTab.Name = "MoreTab"
        Me.MoreTab.Text = "More"
        '
        'ExclusionCriteriaTabPanel
        '
        Me.ExclusionCriteriaTabPanel.Controls.Add(Me.StatusPanel)
        Me.ExclusionCriteriaTabPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExclusionCriteriaTabPanel.Location = New System.Drawing.Point(0, 28)
        Me.ExclusionCriteriaTabPanel.Name = "ExclusionCriteriaTabPanel"
        Me.ExclusionCriteriaTabPanel.Padding = New System.Windows.Forms.Padding(1)
        Me.ExclusionCriteriaTabPanel.Size = New System.Drawing.Size(677, 392)
        Me.ExclusionCriteriaTabPanel.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ExclusionCriteriaTabPanel.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.ExclusionCriteriaTabPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExclusionCriteriaTabPanel.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ExclusionCriteriaTabPanel.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.ExclusionCriteriaTabPanel.Style.GradientAngle = 90
        Me.ExclusionCriteriaTabPanel.TabIndex = 3
        Me.ExclusionCriteriaTabPanel.TabItem = Me.ExclusionCriteriaTab
        '
        'StatusPanel
        '
        Me.StatusPanel.BackColor = System.Drawing.SystemColors.Window
        Me.StatusPanel.Controls.Add(Me.FilterGroup)
        Me.StatusPanel.Controls.Add(Me.BufferGroup)
        Me.StatusPanel.Controls.Add(Me.DelayInput)
        Me.StatusPanel.Controls.Add(Me.DelayEnabledCheckBox)
        Me.StatusPanel.Controls.Add(Me.DelayLabel)
        Me.StatusPanel.Controls.Add(Me.LogGroup2)
        Me.StatusPanel.Controls.Add(Me.IncludeEnabledCheckBox)
        Me.StatusPanel.Controls.Add(Me.IncludeMaxSizeInput)
        Me.StatusPanel.Controls.Add(Me.IncludeGroup)
        Me.StatusPanel.Controls.Add(Me.IncludeMaxSizeLabel)
        Me.StatusPanel.Controls.Add(Me.CaseSensitiveCheckBox)
        Me.StatusPanel.Controls.Add(Me.PatternGroup)
        Me.StatusPanel.Controls.Add(Me.ExcludeCaseSensitiveCheckBox)
        Me.StatusPanel.Controls.Add(Me.RadFilesCheckBox)
        Me.StatusPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusPanel.Location = New System.Drawing.Point(1, 1)
        Me.StatusPanel.Name = "StatusPanel"
        Me.StatusPanel.Size = New System.Drawing.Size(675, 390)
        Me.StatusPanel.TabIndex = 0
        '
        'FilterGroup
        '
        Me.FilterGroup.BackColor = System.Drawing.Color.Transparent
        Me.FilterGroup.Controls.Add(Me.StartDatePicker)
        Me.FilterGroup.Controls.Add(Me.EndDatePicker)
        Me.FilterGroup.Controls.Add(Me.UseDateRangeCheckBox)
        Me.FilterGroup.Controls.Add(Me.LimitSizeCheckBox)
        Me.FilterGroup.Controls.Add(Me.SizeLimitLabel)
        Me.FilterGroup.Controls.Add(Me.SizeLimitInput)
        Me.FilterGroup.Controls.Add(Me.RetryFailedCheckBox)
        Me.FilterGroup.Controls.Add(Me.RetryCountLabel)
        Me.FilterGroup.Controls.Add(Me.RetryCountInput)
        Me.FilterGroup.Controls.Add(Me.BufferCheckBox)
        Me.FilterGroup.Location = New System.Drawing.Point(8, 131)
        Me.FilterGroup.Name = "FilterGroup"
        Me.FilterGroup.Size = New System.Drawing.Size(659, 83)
        Me.FilterGroup.TabIndex = 35
        Me.FilterGroup.TabStop = False
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Enabled = False
        Me.StartDatePicker.Location = New System.Drawing.Point(188, 49)
        Me.StartDatePicker.Name = "StartDatePicker"
        Me.StartDatePicker.Size = New System.Drawing.Size(138, 24)
        Me.StartDatePicker.TabIndex = 23
        Me.StartDatePicker.Tag = "DTPCustomize1To"
        '
        'EndDatePicker
        '
        Me.EndDatePicker.Enabled = False
        Me.EndDatePicker.Location = New System.Drawing.Point(509, 49)
        Me.EndDatePicker.Name = "EndDatePicker"
        Me.EndDatePicker.Size = New System.Drawing.Size(138, 24)
        Me.EndDatePicker.TabIndex = 35
        Me.EndDatePicker.Tag = "DTPCustomize2To"
        '
        'UseDateRangeCheckBox
        '
        Me.UseDateRangeCheckBox.AutoSize = True
        Me.UseDateRangeCheckBox.Location = New System.Drawing.Point(343, 51)
        Me.UseDateRangeCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UseDateRangeCheckBox.Name = "AgeRange"
        Me.UseDateRangeCheckBox.Size = New System.Drawing.Size(163, 21)
        Me.UseDateRangeCheckBox.TabIndex = 34
        Me.UseDateRangeCheckBox.Tag = "AgeRange"
        Me.UseDateRangeCheckBox.Text = "Age range (few hours)"
        Me.UseDateRangeCheckBox.UseVisualStyleBackColor = True
        '
        'LimitSizeCheckBox
        '
        Me.LimitSizeCheckBox.AutoSize = True
        Me.LimitSizeCheckBox.Location = New System.Drawing.Point(13, 51)
        Me.LimitSizeCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LimitSizeCheckBox.Name = "Range"
        Me.LimitSizeCheckBox.Size = New System.Drawing.Size(177, 21)
        Me.LimitSizeCheckBox.TabIndex = 31
        Me.LimitSizeCheckBox.Tag = "Range"
        Me.LimitSizeCheckBox.Text = "Year range (1899 - 9999  )"
        Me.LimitSizeCheckBox.UseVisualStyleBackColor = True
        '
        'SizeLimitLabel
        '
        Me.SizeLimitLabel.AutoSize = True
        Me.SizeLimitLabel.Location = New System.Drawing.Point(557, 20)
        Me.SizeLimitLabel.Name = "SizeLimitLabel"
        Me.SizeLimitLabel.Size = New System.Drawing.Size(35, 17)
        Me.SizeLimitLabel.TabIndex = 30
        Me.SizeLimitLabel.Text = "older"
        '
        'SizeLimitInput
        '
        Me.SizeLimitInput.Enabled = False
        Me.SizeLimitInput.Location = New System.Drawing.Point(492, 17)
        Me.SizeLimitInput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SizeLimitInput.Maximum = New Decimal(New Integer() {1899, 0, 0, 0})
        Me.SizeLimitInput.Name = "SizeLimitInput"
        Me.SizeLimitInput.Size = New System.Drawing.Size(61, 24)
        Me.SizeLimitInput.TabIndex = 29
        Me.SizeLimitInput.Tag = "Days"
        Me.SizeLimitInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RetryFailedCheckBox
        '
        Me.RetryFailedCheckBox.AutoSize = True
        Me.RetryFailedCheckBox.Location = New System.Drawing.Point(343, 18)
        Me.RetryFailedCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RetryFailedCheckBox.Name = "RetryFailedCheckBox"
        Me.RetryFailedCheckBox.Size = New System.Drawing.Size(151, 21)
        Me.RetryFailedCheckBox.TabIndex = 28
        Me.RetryFailedCheckBox.Tag = "Older"
        Me.RetryFailedCheckBox.Text = "Older than few days/hours"
        Me.RetryFailedCheckBox.UseVisualStyleBackColor = True
        '
        'RetryCountLabel
        '
        Me.RetryCountLabel.AutoSize = True
        Me.RetryCountLabel.Location = New System.Drawing.Point(244, 20)
        Me.RetryCountLabel.Name = "RetryCountLabel"
        Me.RetryCountLabel.Size = New System.Drawing.Size(35, 17)
        Me.RetryCountLabel.TabIndex = 27
        Me.RetryCountLabel.Text = "older"
        '
        'RetryCountInput
        '
        Me.RetryCountInput.Enabled = False
        Me.RetryCountInput.Location = New System.Drawing.Point(177, 17)
        Me.RetryCountInput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RetryCountInput.Maximum = New Decimal(New Integer() {1899, 0, 0, 0})
        Me.RetryCountInput.Name = "RetryCountInput"
        Me.RetryCountInput.Size = New System.Drawing.Size(61, 24)
        Me.RetryCountInput.TabIndex = 26
        Me.RetryCountInput.Tag = "Hours"
        Me.RetryCountInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BufferCheckBox
        '
        Me.BufferCheckBox.AutoSize = True
        Me.BufferCheckBox.Location = New System.Drawing.Point(13, 18)
        Me.BufferCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BufferCheckBox.Name = "BufferCheckBox"
        Me.BufferCheckBox.Size = New System.Drawing.Size(165, 21)
        Me.BufferCheckBox.TabIndex = 25
        Me.BufferCheckBox.Tag = "Newer"
        Me.BufferCheckBox.Text = "Newer than few days/hours"
        Me.BufferCheckBox.UseVisualStyleBackColor = True
        '
        'BufferGroup
        '
        Me.BufferGroup.BackColor = System.Drawing.Color.Transparent
        Me.BufferGroup.Controls.Add(Me.ModifiedAfterPicker)
        Me.BufferGroup.Controls.Add(Me.ModifiedBeforePicker)
        Me.BufferGroup.Controls.Add(Me.BufferSizeLabel)
        Me.BufferGroup.Controls.Add(Me.BufferSizeInput)
        Me.BufferGroup.Controls.Add(Me.ThreadCountLabel)
        Me.BufferGroup.Controls.Add(Me.ThreadCountInput)
        Me.BufferGroup.Controls.Add(Me.ThrottleCheckBox)
        Me.BufferGroup.Controls.Add(Me.ChecksumCheckBox)
        Me.BufferGroup.Controls.Add(Me.LogCheckBox)
        Me.BufferGroup.Controls.Add(Me.ConfirmCheckBox)
        Me.BufferGroup.Location = New System.Drawing.Point(8, 42)
        Me.BufferGroup.Name = "BufferGroup"
        Me.BufferGroup.Size = New System.Drawing.Size(659, 83)
        Me.BufferGroup.TabIndex = 34
        Me.BufferGroup.TabStop = False
        '
        'ModifiedAfterPicker
        '
        Me.ModifiedAfterPicker.Enabled = False
        Me.ModifiedAfterPicker.Location = New System.Drawing.Point(509, 50)
        Me.ModifiedAfterPicker.Name = "ModifiedAfterPicker"
        Me.ModifiedAfterPicker.Size = New System.Drawing.Size(138, 24)
        Me.ModifiedAfterPicker.TabIndex = 36
        Me.ModifiedAfterPicker.Tag = "DTPValuefrom"
        '
        'ModifiedBeforePicker
        '
        Me.ModifiedBeforePicker.CustomFormat = ""
        Me.ModifiedBeforePicker.Enabled = False
        Me.ModifiedBeforePicker.Location = New System.Drawing.Point(174, 51)
        Me.ModifiedBeforePicker.Name = "ModifiedBeforePicker"
        Me.ModifiedBeforePicker.Size = New System.Drawing.Size(138, 24)
        Me.ModifiedBeforePicker.TabIndex = 33
        Me.ModifiedBeforePicker.Tag = "DTPValueto"
        '
        'BufferSizeLabel
        '
        Me.BufferSizeLabel.AutoSize = True
        Me.BufferSizeLabel.Location = New System.Drawing.Point(578, 21)
        Me.BufferSizeLabel.Name = "BufferSizeLabel"
        Me.BufferSizeLabel.Size = New System.Drawing.Size(35, 17)
        Me.BufferSizeLabel.TabIndex = 15
        Me.BufferSizeLabel.Text = "older"
        '
        'BufferSizeInput
        '
        Me.BufferSizeInput.Enabled = False
        Me.BufferSizeInput.Location = New System.Drawing.Point(507, 18)
        Me.BufferSizeInput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BufferSizeInput.Maximum = New Decimal(New Integer() {1899, 0, 0, 0})
        Me.BufferSizeInput.Name = "BufferSizeInput"
        Me.BufferSizeInput.Size = New System.Drawing.Size(66, 24)
        Me.BufferSizeInput.TabIndex = 14
        Me.BufferSizeInput.Tag = "ValueTo"
        Me.BufferSizeInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThreadCountLabel
        '
        Me.ThreadCountLabel.AutoSize = True
        Me.ThreadCountLabel.Location = New System.Drawing.Point(242, 21)
        Me.ThreadCountLabel.Name = "ThreadCountLabel"
        Me.ThreadCountLabel.Size = New System.Drawing.Size(35, 17)
        Me.ThreadCountLabel.TabIndex = 12
        Me.ThreadCountLabel.Text = "older"
        '
        'ThreadCountInput
        '
        Me.ThreadCountInput.Enabled = False
        Me.ThreadCountInput.Location = New System.Drawing.Point(172, 18)
        Me.ThreadCountInput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ThreadCountInput.Maximum = New Decimal(New Integer() {1899, 0, 0, 0})
        Me.ThreadCountInput.Name = "ThreadCountInput"
        Me.ThreadCountInput.Size = New System.Drawing.Size(65, 24)
        Me.ThreadCountInput.TabIndex = 11
        Me.ThreadCountInput.Tag = "ValueFrom"
        Me.ThreadCountInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThrottleCheckBox
        '
        Me.ThrottleCheckBox.AutoSize = True
        Me.ThrottleCheckBox.Location = New System.Drawing.Point(343, 52)
        Me.ThrottleCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ThrottleCheckBox.Name = "ThrottleCheckBox"
        Me.ThrottleCheckBox.Size = New System.Drawing.Size(166, 21)
        Me.ThrottleCheckBox.TabIndex = 34
        Me.ThrottleCheckBox.Tag = "Attributes"
        Me.ThrottleCheckBox.Text = "Attributes (and perissions)"
        Me.ThrottleCheckBox.UseVisualStyleBackColor = True
        '
        'ChecksumCheckBox
        '
        Me.ChecksumCheckBox.AutoSize = True
        Me.ChecksumCheckBox.Location = New System.Drawing.Point(13, 53)
        Me.ChecksumCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChecksumCheckBox.Name = "ChecksumCheckBox"
        Me.ChecksumCheckBox.Size = New System.Drawing.Size(162, 21)
        Me.ChecksumCheckBox.TabIndex = 31
        Me.ChecksumCheckBox.Tag = "DateTime"
        Me.ChecksumCheckBox.Text = "Date and time (and age)"
        Me.ChecksumCheckBox.UseVisualStyleBackColor = True
        '
        'LogCheckBox
        '
        Me.LogCheckBox.AutoSize = True
        Me.LogCheckBox.Location = New System.Drawing.Point(343, 20)
        Me.LogCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LogCheckBox.Name = "LogCheckBox"
        Me.LogCheckBox.Size = New System.Drawing.Size(166, 21)
        Me.LogCheckBox.TabIndex = 13
        Me.LogCheckBox.Tag = "Size"
        Me.LogCheckBox.Text = "Attributes (and perissions)"
        Me.LogCheckBox.UseVisualStyleBackColor = True
        '
        'ConfirmCheckBox
        '
        Me.ConfirmCheckBox.AutoSize = True
        Me.ConfirmCheckBox.Location = New System.Drawing.Point(13, 20)
        Me.ConfirmCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ConfirmCheckBox.Name = "ConfirmCheckBox"
        Me.ConfirmCheckBox.Size = New System.Drawing.Size(162, 21)
        Me.ConfirmCheckBox.TabIndex = 10
        Me.ConfirmCheckBox.Tag = "FileContent"
        Me.ConfirmCheckBox.Text = "Date and time (and age)"
        Me.ConfirmCheckBox.UseVisualStyleBackColor = True
        '
        'DelayInput
        '
        Me.DelayInput.Enabled = False
        Me.DelayInput.Location = New System.Drawing.Point(188, 14)
        Me.DelayInput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DelayInput.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.DelayInput.Name = "DelayInput"
        Me.DelayInput.Size = New System.Drawing.Size(65, 24)
        Me.DelayInput.TabIndex = 23
        Me.DelayInput.Tag = "MaxSize"
        Me.DelayInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DelayEnabledCheckBox
        '
        Me.DelayEnabledCheckBox.AutoSize = True
        Me.DelayEnabledCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.DelayEnabledCheckBox.Location = New System.Drawing.Point(462, 226)
        Me.DelayEnabledCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DelayEnabledCheckBox.Name = "DelayEnabledCheckBox"
        Me.DelayEnabledCheckBox.Size = New System.Drawing.Size(136, 21)
        Me.DelayEnabledCheckBox.TabIndex = 33
        Me.DelayEnabledCheckBox.Tag = "EnableExclude"
        Me.DelayEnabledCheckBox.Text = "Exclude properties"
        Me.DelayEnabledCheckBox.UseVisualStyleBackColor = False
        '
        'DelayLabel
        '
        Me.DelayLabel.AutoSize = True
        Me.DelayLabel.BackColor = System.Drawing.Color.Transparent
        Me.DelayLabel.Location = New System.Drawing.Point(259, 18)
        Me.DelayLabel.Name = "DelayLabel"
        Me.DelayLabel.Size = New System.Drawing.Size(39, 17)
        Me.DelayLabel.TabIndex = 24
        Me.DelayLabel.Text = "byte(s)"
        '
        'LogGroup2
        '
        Me.LogGroup2.BackColor = System.Drawing.Color.Transparent
        Me.LogGroup2.Controls.Add(Me.JobListBox)
        Me.LogGroup2.Controls.Add(Me.StartButton)
        Me.LogGroup2.Controls.Add(Me.ExcludeDeleteButton)
        Me.LogGroup2.Enabled = False
        Me.LogGroup2.Location = New System.Drawing.Point(454, 227)
        Me.LogGroup2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LogGroup2.Name = "LogGroup2"
        Me.LogGroup2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LogGroup2.Size = New System.Drawing.Size(212, 139)
        Me.LogGroup2.TabIndex = 32
        Me.LogGroup2.TabStop = False
        '
        'JobListBox
        '
        Me.JobListBox.FormattingEnabled = True
        Me.JobListBox.ItemHeight = 17
        Me.JobListBox.Location = New System.Drawing.Point(8, 24)
        Me.JobListBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.JobListBox.Name = "JobListBox"
        Me.JobListBox.ScrollAlwaysVisible = True
        Me.JobListBox.Size = New System.Drawing.Size(142, 106)
        Me.JobListBox.TabIndex = 3
        Me.JobListBox.Tag = "ExcludeList"
        '
        'StartButton
        '
        Me.StartButton.Location = New System.Drawing.Point(158, 102)
        Me.StartButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(44, 27)
        Me.StartButton.TabIndex = 2
        Me.StartButton.Text = "Add"
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'ExcludeDeleteButton
        '
        Me.ExcludeDeleteButton.Location = New System.Drawing.Point(158, 74)
        Me.ExcludeDeleteButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ExcludeDeleteButton.Name = "ExcludeDeleteButton"
        Me.ExcludeDeleteButton.Size = New System.Drawing.Size(44, 27)
        Me.ExcludeDeleteButton.TabIndex = 1
        Me.ExcludeDeleteButton.Text = "Del"
        Me.ExcludeDeleteButton.UseVisualStyleBackColor = True
        '
        'IncludeEnabledCheckBox
        '
        Me.IncludeEnabledCheckBox.AutoSize = True
        Me.IncludeEnabledCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.IncludeEnabledCheckBox.Location = New System.Drawing.Point(239, 226)
        Me.IncludeEnabledCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IncludeEnabledCheckBox.Name = "IncludeEnabledCheckBox"
        Me.IncludeEnabledCheckBox.Size = New System.Drawing.Size(134, 21)
        Me.IncludeEnabledCheckBox.TabIndex = 31
        Me.IncludeEnabledCheckBox.Tag = "EnableInclude"
        Me.IncludeEnabledCheckBox.Text = "Include properties"
        Me.IncludeEnabledCheckBox.UseVisualStyleBackColor = False
        '
        'IncludeMaxSizeInput
        '
        Me.IncludeMaxSizeInput.Enabled = False
        Me.IncludeMaxSizeInput.Location = New System.Drawing.Point(525, 13)
        Me.IncludeMaxSizeInput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IncludeMaxSizeInput.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.IncludeMaxSizeInput.Name = "IncludeMaxSizeInput"
        Me.IncludeMaxSizeInput.Size = New System.Drawing.Size(65, 24)
        Me.IncludeMaxSizeInput.TabIndex = 26
        Me.IncludeMaxSizeInput.Tag = "ExcludeMaxSize"
        Me.IncludeMaxSizeInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IncludeGroup
        '
        Me.IncludeGroup.BackColor = System.Drawing.Color.Transparent
        Me.IncludeGroup.Controls.Add(Me.IncludeListBox)
        Me.IncludeGroup.Controls.Add(Me.IncludeAddButton)
        Me.IncludeGroup.Controls.Add(Me.IncludeDeleteButton)
        Me.IncludeGroup.Enabled = False
        Me.IncludeGroup.Location = New System.Drawing.Point(231, 227)
        Me.IncludeGroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IncludeGroup.Name = "IncludeGroup"
        Me.IncludeGroup.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IncludeGroup.Size = New System.Drawing.Size(212, 139)
        Me.IncludeGroup.TabIndex = 30
        Me.IncludeGroup.TabStop = False
        '
        'IncludeListBox
        '
        Me.IncludeListBox.FormattingEnabled = True
        Me.IncludeListBox.ItemHeight = 17
        Me.IncludeListBox.Location = New System.Drawing.Point(7, 24)
        Me.IncludeListBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IncludeListBox.Name = "IncludeListBox"
        Me.IncludeListBox.ScrollAlwaysVisible = True
        Me.IncludeListBox.Size = New System.Drawing.Size(142, 106)
        Me.IncludeListBox.TabIndex = 3
        Me.IncludeListBox.Tag = "IncludeList"
        '
        'IncludeAddButton
        '
        Me.IncludeAddButton.Location = New System.Drawing.Point(158, 102)
        Me.IncludeAddButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IncludeAddButton.Name = "IncludeAddButton"
        Me.IncludeAddButton.Size = New System.Drawing.Size(44, 27)
        Me.IncludeAddButton.TabIndex = 2
        Me.IncludeAddButton.Text = "Add"
        Me.IncludeAddButton.UseVisualStyleBackColor = True
        '
        'IncludeDeleteButton
        '
        Me.IncludeDeleteButton.Location = New System.Drawing.Point(158, 74)
        Me.IncludeDeleteButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IncludeDeleteButton.Name = "IncludeDeleteButton"
        Me.IncludeDeleteButton.Size = New System.Drawing.Size(44, 27)
        Me.IncludeDeleteButton.TabIndex = 1
        Me.IncludeDeleteButton.Text = "Del"
        Me.IncludeDeleteButton.UseVisualStyleBackColor = True
        '
        'IncludeMaxSizeLabel
        '
        Me.IncludeMaxSizeLabel.AutoSize = True
        Me.IncludeMaxSizeLabel.BackColor = System.Drawing.Color.Transparent
        Me.IncludeMaxSizeLabel.Location = New System.Drawing.Point(595, 16)
        Me.IncludeMaxSizeLabel.Name = "IncludeMaxSizeLabel"
        Me.IncludeMaxSizeLabel.Size = New System.Drawing.Size(39, 17)
        Me.IncludeMaxSizeLabel.TabIndex = 27
        Me.IncludeMaxSizeLabel.Text = "byte(s)"
        '
        'CaseSensitiveCheckBox
        '
        Me.CaseSensitiveCheckBox.AutoSize = True
        Me.CaseSensitiveCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.CaseSensitiveCheckBox.Location = New System.Drawing.Point(15, 226)
        Me.CaseSensitiveCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CaseSensitiveCheckBox.Name = "UseCaseSensitivePatternMatchingForIncludeList"
        Me.CaseSensitiveCheckBox.Size = New System.Drawing.Size(131, 21)
        Me.CaseSensitiveCheckBox.TabIndex = 29
        Me.CaseSensitiveCheckBox.Tag = "UseCaseSensitivePatternMatchingForIncludeList"
        Me.CaseSensitiveCheckBox.Text = "Case sensitive"
        Me.CaseSensitiveCheckBox.UseVisualStyleBackColor = False
        '
        'PatternGroup
        '
        Me.PatternGroup.BackColor = System.Drawing.Color.Transparent
        Me.PatternGroup.Controls.Add(Me.PatternListBox)
        Me.PatternGroup.Controls.Add(Me.PatternAddButton)
        Me.PatternGroup.Controls.Add(Me.PatternDeleteButton)
        Me.PatternGroup.Enabled = False
        Me.PatternGroup.Location = New System.Drawing.Point(8, 227)
        Me.PatternGroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PatternGroup.Name = "PatternGroup"
        Me.PatternGroup.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PatternGroup.Size = New System.Drawing.Size(212, 139)
        Me.PatternGroup.TabIndex = 28
        Me.PatternGroup.TabStop = False
        '
        'PatternListBox
        '
        Me.PatternListBox.FormattingEnabled = True
        Me.PatternListBox.ItemHeight = 17
        Me.PatternListBox.Location = New System.Drawing.Point(6, 24)
        Me.PatternListBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PatternListBox.Name = "PatternListBox"
        Me.PatternListBox.ScrollAlwaysVisible = True
        Me.PatternListBox.Size = New System.Drawing.Size(142, 106)
        Me.PatternListBox.TabIndex = 3
        Me.PatternListBox.Tag = ""
        '
        'PatternAddButton
        '
        Me.PatternAddButton.Location = New System.Drawing.Point(157, 102)
        Me.PatternAddButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PatternAddButton.Name = "PatternAddButton"
        Me.PatternAddButton.Size = New System.Drawing.Size(44, 27)
        Me.PatternAddButton.TabIndex = 2
        Me.PatternAddButton.Text = "Add"
        Me.PatternAddButton.UseVisualStyleBackColor = True
        '
        'PatternDeleteButton
        '
        Me.PatternDeleteButton.Location = New System.Drawing.Point(157, 74)
        Me.PatternDeleteButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PatternDeleteButton.Name = "PatternDeleteButton"
        Me.PatternDeleteButton.Size = New System.Drawing.Size(44, 27)
        Me.PatternDeleteButton.TabIndex = 1
        Me.PatternDeleteButton.Text = "Del"
        Me.PatternDeleteButton.UseVisualStyleBackColor = True
        '
        'ExcludeCaseSensitiveCheckBox
        '
        Me.ExcludeCaseSensitiveCheckBox.AutoSize = True
        Me.ExcludeCaseSensitiveCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.ExcludeCaseSensitiveCheckBox.Location = New System.Drawing.Point(21, 14)
        Me.ExcludeCaseSensitiveCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ExcludeCaseSensitiveCheckBox.Name = "ExcludeCaseSensitiveCheckBox"
        Me.ExcludeCaseSensitiveCheckBox.Size = New System.Drawing.Size(170, 21)
        Me.ExcludeCaseSensitiveCheckBox.TabIndex = 22
        Me.ExcludeCaseSensitiveCheckBox.Tag = "UseCaseSensitivePatternMatchingForExcludeList"
        Me.ExcludeCaseSensitiveCheckBox.Text = "Case-sensitive match"
        Me.ExcludeCaseSensitiveCheckBox.UseVisualStyleBackColor = False
        '
        'RadFilesCheckBox
        '
        Me.RadFilesCheckBox.AutoSize = True
        Me.RadFilesCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.RadFilesCheckBox.Location = New System.Drawing.Point(355, 14)
        Me.RadFilesCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadFilesCheckBox.Name = "RadFilesCheckBox"
        Me.RadFilesCheckBox.Size = New System.Drawing.Size(173, 21)
        Me.RadFilesCheckBox.TabIndex = 25
        Me.RadFilesCheckBox.Tag = "FolderAndSubfoldersHaveNewerOrArchivedFiles"
        Me.RadFilesCheckBox.Text = "(R) files any (A) files any (D) files"
        Me.RadFilesCheckBox.UseVisualStyleBackColor = False
        '
        'ExclusionCriteriaTab
        '
        Me.ExclusionCriteriaTab.AttachedControl = Me.ExclusionCriteriaTabPanel
        Me.ExclusionCriteriaTab.Name = "ExclusionCriteriaTab"
        Me.ExclusionCriteriaTab.Text = "Exclusion criteria"
        '
        'FoldersTabPanel
        '
        Me.FoldersTabPanel.Controls.Add(Me.SourcePanel)
        Me.FoldersTabPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FoldersTabPanel.Location = New System.Drawing.Point(0, 28)
        Me.FoldersTabPanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FoldersTabPanel.Name = "FoldersTabPanel"
        Me.FoldersTabPanel.Padding = New System.Windows.Forms.Padding(1)
        Me.FoldersTabPanel.Size = New System.Drawing.Size(677, 392)
        Me.FoldersTabPanel.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.FoldersTabPanel.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.FoldersTabPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.FoldersTabPanel.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.FoldersTabPanel.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.FoldersTabPanel.Style.GradientAngle = 90
        Me.FoldersTabPanel.TabIndex = 1
        Me.FoldersTabPanel.TabItem = Me.FoldersTab
        '
        'SourcePanel
        '
        Me.SourcePanel.AutoSize = True
        Me.SourcePanel.BackColor = System.Drawing.SystemColors.Window
        Me.SourcePanel.Controls.Add(Me.SourceGroup)
        Me.SourcePanel.Controls.Add(Me.LogGroup)
        Me.SourcePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SourcePanel.Location = New System.Drawing.Point(1, 1)
        Me.SourcePanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SourcePanel.Name = "SourcePanel"
        Me.SourcePanel.Size = New System.Drawing.Size(675, 390)
        Me.SourcePanel.TabIndex = 0
        '
        'SourceGroup
        '
        Me.SourceGroup.Controls.Add(Me.IncludeSubfoldersCheck)
        Me.SourceGroup.Controls.Add(Me.OptionsGroup)
        Me.SourceGroup.Location = New System.Drawing.Point(11, 99)
        Me.SourceGroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SourceGroup.Name = "SourceGroup"
        Me.SourceGroup.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SourceGroup.Size = New System.Drawing.Size(653, 274)
        Me.SourceGroup.TabIndex = 1
        Me.SourceGroup.TabStop = False
        Me.SourceGroup.Text = " Unused"
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.OverwriteRadio)
        Me.OptionsGroup.Controls.Add(Me.VerifyCheck)
        Me.OptionsGroup.Controls.Add(Me.CompressCheck)
        Me.OptionsGroup.Controls.Add(Me.ScheduleGroup2)
        Me.OptionsGroup.Controls.Add(Me.IntervalInput)
        Me.OptionsGroup.Controls.Add(Me.OnceRadio)
        Me.OptionsGroup.Controls.Add(Me.ManualRadio)
        Me.OptionsGroup.Controls.Add(Me.LogEnabledCheck)
        Me.OptionsGroup.Location = New System.Drawing.Point(12, 27)
        Me.OptionsGroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OptionsGroup.Size = New System.Drawing.Size(629, 234)
        Me.OptionsGroup.TabIndex = 0
        Me.OptionsGroup.TabStop = False
        '
        'CompressCheck
        '
        Me.CompressCheck.AutoSize = True
        Me.CompressCheck.Checked = True
        Me.CompressCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CompressCheck.Location = New System.Drawing.Point(24, 114)
        Me.CompressCheck.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CompressCheck.Name = "CompressCheck"
        Me.CompressCheck.Size = New System.Drawing.Size(146, 21)
        Me.CompressCheck.TabIndex = 7
        Me.CompressCheck.Tag = "CopyRADFiles"
        Me.CompressCheck.Text = "(R) files (A) files (D)"
        Me.CompressCheck.UseVisualStyleBackColor = True
        '
        'ScheduleGroup2
        '
        Me.ScheduleGroup2.Controls.Add(Me.ScheduleLabel)
        Me.ScheduleGroup2.Controls.Add(Me.ScheduleEnabledCheck)
        Me.ScheduleGroup2.Controls.Add(Me.ThreadCountInput2)
        Me.ScheduleGroup2.Controls.Add(Me.ShutdownAfterCheck)
        Me.ScheduleGroup2.Controls.Add(Me.DailyRadio)
        Me.ScheduleGroup2.Controls.Add(Me.WeeklyRadio)
        Me.ScheduleGroup2.Location = New System.Drawing.Point(12, 116)
        Me.ScheduleGroup2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ScheduleGroup2.Name = "ScheduleGroup2"
        Me.ScheduleGroup2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ScheduleGroup2.Size = New System.Drawing.Size(608, 103)
        Me.ScheduleGroup2.TabIndex = 6
        Me.ScheduleGroup2.TabStop = False
        '
        'ScheduleLabel
        '
        Me.ScheduleLabel.AutoSize = True
        Me.ScheduleLabel.Location = New System.Drawing.Point(218, 61)
        Me.ScheduleLabel.Name = "ScheduleLabel"
        Me.ScheduleLabel.Size = New System.Drawing.Size(43, 17)
        Me.ScheduleLabel.TabIndex = 4
        Me.ScheduleLabel.Text = "size "
        '
        'ScheduleEnabledCheck
        '
        Me.ScheduleEnabledCheck.AutoSize = True
        Me.ScheduleEnabledCheck.Location = New System.Drawing.Point(309, 58)
        Me.ScheduleEnabledCheck.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ScheduleEnabledCheck.Name = "ScheduleEnabledCheck"
        Me.ScheduleEnabledCheck.Size = New System.Drawing.Size(188, 21)
        Me.ScheduleEnabledCheck.TabIndex = 5
        Me.ScheduleEnabledCheck.Tag = "Cyclelogfiles"
        Me.ScheduleEnabledCheck.Text = "When log file reaches (bytes):"
        Me.ScheduleEnabledCheck.UseVisualStyleBackColor = True
        '
        'ThreadCountInput2
        '
        Me.ThreadCountInput2.Enabled = False
        Me.ThreadCountInput2.Location = New System.Drawing.Point(157, 57)
        Me.ThreadCountInput2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ThreadCountInput2.Name = "ThreadCountInput2"
        Me.ThreadCountInput2.Size = New System.Drawing.Size(52, 24)
        Me.ThreadCountInput2.TabIndex = 3
        Me.ThreadCountInput2.Tag = "AlwayscopyfileslessthanBytes"
        Me.ThreadCountInput2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DailyRadio
        '
        Me.DailyRadio.AutoSize = True
        Me.DailyRadio.Checked = True
        Me.DailyRadio.Location = New System.Drawing.Point(50, 24)
        Me.DailyRadio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DailyRadio.Name = "DailyRadio"
        Me.DailyRadio.Size = New System.Drawing.Size(185, 21)
        Me.DailyRadio.TabIndex = 0
        Me.DailyRadio.TabStop = True
        Me.DailyRadio.Tag = "Clear"
        Me.DailyRadio.Text = "Reset log on every program run"
        Me.DailyRadio.UseVisualStyleBackColor = True
        '
        'IntervalInput
        '
        Me.IntervalInput.Enabled = False
        Me.IntervalInput.Location = New System.Drawing.Point(432, 72)
        Me.IntervalInput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IntervalInput.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.IntervalInput.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.IntervalInput.Name = "IntervalInput"
        Me.IntervalInput.Size = New System.Drawing.Size(57, 24)
        Me.IntervalInput.TabIndex = 5
        Me.IntervalInput.Tag = "Overwrite"
        Me.IntervalInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IntervalInput.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'LogGroup
        '
        Me.LogGroup.Controls.Add(Me.StatusIconPicture)
        Me.LogGroup.Controls.Add(Me.WarningIconPicture)
        Me.LogGroup.Controls.Add(Me.DestinationLabel)
        Me.LogGroup.Controls.Add(Me.DestinationPathText)
        Me.LogGroup.Controls.Add(Me.SourceLabel)
        Me.LogGroup.Controls.Add(Me.SourcePathText)
        Me.LogGroup.Location = New System.Drawing.Point(11, 7)
        Me.LogGroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LogGroup.Name = "LogGroup"
        Me.LogGroup.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LogGroup.Size = New System.Drawing.Size(653, 79)
        Me.LogGroup.TabIndex = 0
        Me.LogGroup.TabStop = False
        '
        'StatusIconPicture
        '
        Me.StatusIconPicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StatusIconPicture.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.StatusIconPicture.InitialImage = Nothing
        Me.StatusIconPicture.Location = New System.Drawing.Point(608, 46)
        Me.StatusIconPicture.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StatusIconPicture.Name = "StatusIconPicture"
        Me.StatusIconPicture.Size = New System.Drawing.Size(24, 24)
        Me.StatusIconPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StatusIconPicture.TabIndex = 5
        Me.StatusIconPicture.TabStop = False
        '
        'WarningIconPicture
        '
        Me.WarningIconPicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WarningIconPicture.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.WarningIconPicture.InitialImage = Nothing
        Me.WarningIconPicture.Location = New System.Drawing.Point(608, 14)
        Me.WarningIconPicture.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.WarningIconPicture.Name = "WarningIconPicture"
        Me.WarningIconPicture.Size = New System.Drawing.Size(24, 24)
        Me.WarningIconPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WarningIconPicture.TabIndex = 4
        Me.WarningIconPicture.TabStop = False
        '
        'DestinationLabel
        '
        Me.DestinationLabel.AutoSize = True
        Me.DestinationLabel.Location = New System.Drawing.Point(16, 48)
        Me.DestinationLabel.Name = "DestinationLabel"
        Me.DestinationLabel.Size = New System.Drawing.Size(130, 17)
        Me.DestinationLabel.TabIndex = 2
        Me.DestinationLabel.Text = "Destination folder:"
        Me.DestinationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SourceLabel
        '
        Me.SourceLabel.AutoSize = True
        Me.SourceLabel.Location = New System.Drawing.Point(41, 18)
        Me.SourceLabel.Name = "SourceLabel"
        Me.SourceLabel.Size = New System.Drawing.Size(105, 17)
        Me.SourceLabel.TabIndex = 0
        Me.SourceLabel.Text = "Source folder:"
        Me.SourceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FoldersTab
        '
        Me.FoldersTab.AttachedControl = Me.FoldersTabPanel
        Me.FoldersTab.Name = "FoldersTab"
        Me.FoldersTab.Text = "Folders"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(677, 481)
        Me.Controls.Add(Me.MainTabControl)
        Me.Controls.Add(Me.MainBar)
        Me.Controls.Add(Me.ToolBar)
        Me.Controls.Add(Me.RightDockSite)
        Me.Controls.Add(Me.TopDockSite)
        Me.Controls.Add(Me.BottomDockSite)
        Me.Controls.Add(Me.LeftDockSite)
        Me.Controls.Add(Me.ToolDockSite)
        Me.Controls.Add(Me.FooterDockSite)
        Me.Controls.Add(Me.HeaderDockSite)
        Me.Controls.Add(Me.ContentDockSite)
        Me.Font = New System.Drawing.Font("Arial", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        CType(Me.MainBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.MoreTabPanel.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        Me.OptionsGroup2.ResumeLayout(False)
        Me.OptionsGroup2.PerformLayout()
        Me.ScheduleGroup.ResumeLayout(False)
        Me.ScheduleGroup.PerformLayout()
        CType(Me.SourceBrowseIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TargetBrowseIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExclusionCriteriaTabPanel.ResumeLayout(False)
        Me.StatusPanel.ResumeLayout(False)
        Me.StatusPanel.PerformLayout()
        Me.FilterGroup.ResumeLayout(False)
        Me.FilterGroup.PerformLayout()
        CType(Me.SizeLimitInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RetryCountInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BufferGroup.ResumeLayout(False)
        Me.BufferGroup.PerformLayout()
        CType(Me.BufferSizeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThreadCountInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelayInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LogGroup2.ResumeLayout(False)
        CType(Me.IncludeMaxSizeInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IncludeGroup.ResumeLayout(False)
        Me.PatternGroup.ResumeLayout(False)
        Me.FoldersTabPanel.ResumeLayout(False)
        Me.FoldersTabPanel.PerformLayout()
        Me.SourcePanel.ResumeLayout(False)
        Me.SourceGroup.ResumeLayout(False)
        Me.SourceGroup.PerformLayout()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        Me.ScheduleGroup2.ResumeLayout(False)
        Me.ScheduleGroup2.PerformLayout()
        CType(Me.ThreadCountInput2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntervalInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LogGroup.ResumeLayout(False)
        Me.LogGroup.PerformLayout()
        CType(Me.StatusIconPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningIconPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainBar As DevComponents.DotNetBar.Bar
    Friend WithEvents AboutMenuItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AboutSuperCopyItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents WebsiteItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ProductForumItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CheckForUpdatesItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SavedSchemesItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SchemePlaceholderItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SavedSchemesWindowItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CancelItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PauseItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ViewLogItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DonateItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DeveloperForumItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolBar As DevComponents.DotNetBar.Bar
    Friend WithEvents StatusLabelItem As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BarManager As DevComponents.DotNetBar.DotNetBarManager
    Friend WithEvents TopDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents BottomDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents LeftDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents RightDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents DestinationBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ContentDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents ToolDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents FooterDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents HeaderDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents MainTabControl As DevComponents.DotNetBar.TabControl
    Friend WithEvents FoldersTabPanel As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents SourcePanel As System.Windows.Forms.Panel
    Friend WithEvents SourceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents IncludeSubfoldersCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OverwriteRadio As System.Windows.Forms.RadioButton
    Friend WithEvents VerifyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CompressCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ScheduleGroup2 As System.Windows.Forms.GroupBox
    Friend WithEvents ScheduleLabel As System.Windows.Forms.Label
    Friend WithEvents ScheduleEnabledCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ThreadCountInput2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ShutdownAfterCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DailyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents WeeklyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents IntervalInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents OnceRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ManualRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LogEnabledCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LogGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StatusIconPicture As System.Windows.Forms.PictureBox
    Friend WithEvents WarningIconPicture As System.Windows.Forms.PictureBox
    Friend WithEvents DestinationLabel As System.Windows.Forms.Label
    Friend WithEvents DestinationPathText As System.Windows.Forms.TextBox
    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents SourcePathText As System.Windows.Forms.TextBox
    Friend WithEvents FoldersTab As DevComponents.DotNetBar.TabItem
    Friend WithEvents MoreTabPanel As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents IncludeSubfoldersCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OverwriteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OptionsGroup2 As System.Windows.Forms.GroupBox
    Friend WithEvents VerifyCopyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PreserveDatesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PreserveAttributesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CompressCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EncryptCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SkipHiddenCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SkipSystemCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShutdownAfterCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NotifyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ScheduleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ScheduleGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HelpLink As System.Windows.Forms.LinkLabel
    Friend WithEvents WebsiteLink As System.Windows.Forms.LinkLabel
    Friend WithEvents SourceRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TargetRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SourcePathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SourceBrowseIcon As System.Windows.Forms.PictureBox
    Friend WithEvents TargetPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TargetBrowseIcon As System.Windows.Forms.PictureBox
    Friend WithEvents MoreTab As DevComponents.DotNetBar.TabItem
    Friend WithEvents ExclusionCriteriaTabPanel As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents StatusPanel As System.Windows.Forms.Panel
    Friend WithEvents ExclusionCriteriaTab As DevComponents.DotNetBar.TabItem
    Friend WithEvents FilterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents UseDateRangeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LimitSizeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SizeLimitLabel As System.Windows.Forms.Label
    Friend WithEvents SizeLimitInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents RetryFailedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RetryCountLabel As System.Windows.Forms.Label
    Friend WithEvents RetryCountInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents BufferCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BufferGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ModifiedAfterPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ModifiedBeforePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BufferSizeLabel As System.Windows.Forms.Label
    Friend WithEvents BufferSizeInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents ThreadCountLabel As System.Windows.Forms.Label
    Friend WithEvents ThreadCountInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents ThrottleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ChecksumCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LogCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ConfirmCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DelayInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents DelayEnabledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DelayLabel As System.Windows.Forms.Label
    Friend WithEvents LogGroup2 As System.Windows.Forms.GroupBox
    Friend WithEvents JobListBox As System.Windows.Forms.ListBox
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents ReportBugItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TotalLabelItem As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LimitSpeedItem As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents DeleteEmptyFilesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ExcludeDeleteButton As System.Windows.Forms.Button
    Friend WithEvents IncludeEnabledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeMaxSizeInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents IncludeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents IncludeListBox As System.Windows.Forms.ListBox
    Friend WithEvents IncludeAddButton As System.Windows.Forms.Button
    Friend WithEvents IncludeDeleteButton As System.Windows.Forms.Button
    Friend WithEvents IncludeMaxSizeLabel As System.Windows.Forms.Label
    Friend WithEvents CaseSensitiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PatternGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PatternListBox As System.Windows.Forms.ListBox
    Friend WithEvents PatternAddButton As System.Windows.Forms.Button
    Friend WithEvents PatternDeleteButton As System.Windows.Forms.Button
    Friend WithEvents ExcludeCaseSensitiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RadFilesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
End Class
