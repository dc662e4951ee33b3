Partial Public Class Startup
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DisplayWorkToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewRemindersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveInTask As SteepValley.Windows.Forms.ThemedControls.XPTaskBox
    Friend WithEvents VisitSite As System.Windows.Forms.LinkLabel
    Friend WithEvents DateLink1 As System.Windows.Forms.LinkLabel
    Friend WithEvents DateLink2 As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ActivateButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents backupProperty As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents rentRollButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AddVendorButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ManageInventoryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ManagePOButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ManageCorrectiveButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonPanel7 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonTabItem2 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents RibbonBar6 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UnitIdCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UnitNameCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PropertyIdCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PropertyNameCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FormFileBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents printForm As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DateLink3 As System.Windows.Forms.LinkLabel
    Friend WithEvents HelpButton1 As DevComponents.DotNetBar.ButtonItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Startup))
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip()
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.SecondListBox = New System.Windows.Forms.ListBox()
        Me.FourthListBox = New System.Windows.Forms.ListBox()
        Me.SecondConfirmButton = New System.Windows.Forms.Button()
        Me.FifthListBox = New System.Windows.Forms.ListBox()
        Me.DotNetBarManager1 = New DevComponents.DotNetBar.DotNetBarManager(Me._components)
        Me.BarBottomDockSite = New DevComponents.DotNetBar.DockSite()
        Me.BarLeftDockSite = New DevComponents.DotNetBar.DockSite()
        Me.BarRightDockSite = New DevComponents.DotNetBar.DockSite()
        Me.BarTopDockSite = New DevComponents.DotNetBar.DockSite()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.DisplayWorkToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewRemindersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RibbonControl2 = New DevComponents.DotNetBar.RibbonControl()
        Me.RibbonPanel4 = New DevComponents.DotNetBar.RibbonPanel()
        Me.SecondaryRibbonBar = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.OctonaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.HelpButton1 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar2 = New DevComponents.DotNetBar.RibbonBar()
        Me.SecondaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.TertiaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.QuaternaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.QuinaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.SenaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.PropertyRibbon = New DevComponents.DotNetBar.RibbonBar()
        Me.TrigintaFourButton = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.RentRollButton = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.QuinaryItemContainer = New DevComponents.DotNetBar.ItemContainer()
        Me.TrigintaOneButton = New DevComponents.DotNetBar.ButtonItem()
        Me.TrigintaTwoButton = New DevComponents.DotNetBar.ButtonItem()
        Me.TrigintaFiveButton = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonPanel5 = New DevComponents.DotNetBar.RibbonPanel()
        Me.TertiaryRibbonBarItem = New DevComponents.DotNetBar.RibbonBar()
        Me.AddVendorButton = New DevComponents.DotNetBar.ButtonItem()
        Me.ManageInventoryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.ManagePOButton = New DevComponents.DotNetBar.ButtonItem()
        Me.ManageCorrectiveButton = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonPanel7 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBar6 = New DevComponents.DotNetBar.RibbonBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UnitIdCombo = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UnitNameCombo = New System.Windows.Forms.ComboBox()
        Me.PropertyIdCombo = New System.Windows.Forms.ComboBox()
        Me.PropertyNameCombo = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FormFileBox = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PrintForm = New DevComponents.DotNetBar.ButtonX()
        Me.MainRibbonPanel = New DevComponents.DotNetBar.RibbonPanel()
        Me.TertiaryRibbonBar = New DevComponents.DotNetBar.RibbonBar()
        Me.SecondaryItemContainer = New DevComponents.DotNetBar.ItemContainer()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.QuindenaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.SexdenaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.TertiaryItemContainer = New DevComponents.DotNetBar.ItemContainer()
        Me.SeptendenaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.OctodenaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.VigenaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.HomeRibbonBar = New DevComponents.DotNetBar.RibbonBar()
        Me.PrimaryItemContainer = New DevComponents.DotNetBar.ItemContainer()
        Me.UndenaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.DuodenaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.TredenaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.QuaternaryItemContainer = New DevComponents.DotNetBar.ItemContainer()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonPanel1 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonPanel2 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonPanel3 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonTabItem1 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.SecondaryRibbonTab = New DevComponents.DotNetBar.RibbonTabItem()
        Me.HomeRibbonTab = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonTabItem2 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer()
        Me.NonaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.DenaryButton = New DevComponents.DotNetBar.ButtonItem()
        Me.BackupProperty = New DevComponents.DotNetBar.ButtonItem()
        Me.ExportButton = New DevComponents.DotNetBar.ButtonItem()
        Me.PropertyAdmin = New DevComponents.DotNetBar.ButtonItem()
        Me.ItemContainer5 = New DevComponents.DotNetBar.ItemContainer()
        Me.ActivateButton = New DevComponents.DotNetBar.ButtonItem()
        Me.ItemContainer6 = New DevComponents.DotNetBar.ItemContainer()
        Me.PropertyButton = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonTabItemGroup1 = New DevComponents.DotNetBar.RibbonTabItemGroup()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me._components)
        Me.SecondaryTab = New DevComponents.DotNetBar.TabItem(Me._components)
        Me.HelpTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.ToolsTab = New DevComponents.DotNetBar.TabItem(Me._components)
        Me.MainBar = New DevComponents.DotNetBar.Bar()
        Me.ExpandablePanelHost = New DevComponents.DotNetBar.ExpandablePanel()
        Me.MoveInTask = New SteepValley.Windows.Forms.ThemedControls.XPTaskBox()
        Me.FirstListBox = New System.Windows.Forms.ListBox()
        Me.FirstTaskBox = New SteepValley.Windows.Forms.ThemedControls.XPTaskBox()
        Me.ThirdListBox = New System.Windows.Forms.ListBox()
        Me.SecondTaskBox = New SteepValley.Windows.Forms.ThemedControls.XPTaskBox()
        Me.SixthListBox = New System.Windows.Forms.ListBox()
        Me.ThirdTaskBox = New SteepValley.Windows.Forms.ThemedControls.XPTaskBox()
        Me.DateLink3 = New System.Windows.Forms.LinkLabel()
        Me.DateLink2 = New System.Windows.Forms.LinkLabel()
        Me.DateLink1 = New System.Windows.Forms.LinkLabel()
        Me.VisitSite = New System.Windows.Forms.LinkLabel()
        Me.MainExpandableSplitter = New DevComponents.DotNetBar.ExpandableSplitter()
        Me.NoteRichTextBox = New DordeTia.Components.FunctionalityClass.RichTextBoxEx()
        Me.ExtraButton = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me._components)
        Me.ContextMenuStrip1.SuspendLayout()
        Me.RibbonControl2.SuspendLayout()
        Me.RibbonPanel4.SuspendLayout()
        Me.RibbonPanel5.SuspendLayout()
        Me.RibbonPanel7.SuspendLayout()
        Me.RibbonBar6.SuspendLayout()
        Me.MainRibbonPanel.SuspendLayout()
        CType(Me.MainBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanelHost.SuspendLayout()
        Me.MoveInTask.SuspendLayout()
        Me.FirstTaskBox.SuspendLayout()
        Me.SecondTaskBox.SuspendLayout()
        Me.ThirdTaskBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenDialog
        '
        Me.OpenDialog.Title = StringResolver.GetString(-780209871)
        '
        'SaveDialog
        '
        Me.SaveDialog.DefaultExt = StringResolver.GetString(-780210569)
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.ConfirmButton, StringResolver.GetString(-780208430))
        Me.BalloonTip1.SetBalloonText(Me.ConfirmButton, StringResolver.GetString(-780208406))
        Me.ConfirmButton.Location = New System.Drawing.Point(11, 175)
        Me.ConfirmButton.Name = StringResolver.GetString(-780208450)
        Me.ConfirmButton.Size = New System.Drawing.Size(180, 29)
        Me.ConfirmButton.TabIndex = 5
        Me.ConfirmButton.Text = StringResolver.GetString(-780208430)
        Me.ConfirmButton.UseVisualStyleBackColor = True
        '
        'SecondListBox
        '
        Me.SecondListBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.SecondListBox, StringResolver.GetString(-780208563))
        Me.BalloonTip1.SetBalloonText(Me.SecondListBox, StringResolver.GetString(-780208551))
        Me.SecondListBox.HorizontalScrollbar = True
        Me.SecondListBox.ItemHeight = 14
        Me.SecondListBox.Location = New System.Drawing.Point(12, 47)
        Me.SecondListBox.Name = StringResolver.GetString(-780208586)
        Me.SecondListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.SecondListBox.Size = New System.Drawing.Size(180, 116)
        Me.SecondListBox.TabIndex = 1
        '
        'FourthListBox
        '
        Me.FourthListBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.FourthListBox, StringResolver.GetString(-780208563))
        Me.BalloonTip1.SetBalloonText(Me.FourthListBox, StringResolver.GetString(-780208551))
        Me.FourthListBox.HorizontalScrollbar = True
        Me.FourthListBox.ItemHeight = 14
        Me.FourthListBox.Location = New System.Drawing.Point(12, 47)
        Me.FourthListBox.Name = StringResolver.GetString(-780208583)
        Me.FourthListBox.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.FourthListBox.Size = New System.Drawing.Size(180, 158)
        Me.FourthListBox.TabIndex = 1
        '
        'SecondConfirmButton
        '
        Me.SecondConfirmButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.SecondConfirmButton, StringResolver.GetString(-780208184))
        Me.BalloonTip1.SetBalloonText(Me.SecondConfirmButton, StringResolver.GetString(-780208159))
        Me.SecondConfirmButton.Location = New System.Drawing.Point(12, 182)
        Me.SecondConfirmButton.Name = StringResolver.GetString(-780208206)
        Me.SecondConfirmButton.Size = New System.Drawing.Size(180, 29)
        Me.SecondConfirmButton.TabIndex = 7
        Me.SecondConfirmButton.Text = StringResolver.GetString(-780208184)
        Me.SecondConfirmButton.UseVisualStyleBackColor = True
        '
        'FifthListBox
        '
        Me.FifthListBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.FifthListBox, StringResolver.GetString(-780208306))
        Me.BalloonTip1.SetBalloonText(Me.FifthListBox, StringResolver.GetString(-780208303))
        Me.FifthListBox.HorizontalScrollbar = True
        Me.FifthListBox.ItemHeight = 14
        Me.FifthListBox.Location = New System.Drawing.Point(12, 46)
        Me.FifthListBox.Name = StringResolver.GetString(-780212276)
        Me.FifthListBox.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.FifthListBox.Size = New System.Drawing.Size(180, 130)
        Me.FifthListBox.TabIndex = 5
        '
        'DotNetBarManager1
        '
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlV)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlX)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlZ)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlY)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Del)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Ins)
        Me.DotNetBarManager1.BottomDockSite = Me.BarBottomDockSite
        Me.DotNetBarManager1.DefinitionName = StringResolver.GetString(-780208354)
        Me.DotNetBarManager1.LeftDockSite = Me.BarLeftDockSite
        Me.DotNetBarManager1.ParentForm = Me
        Me.DotNetBarManager1.RightDockSite = Me.BarRightDockSite
        Me.DotNetBarManager1.ShowShortcutKeysInToolTips = True
        Me.DotNetBarManager1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.DotNetBarManager1.ThemeAware = False
        Me.DotNetBarManager1.TopDockSite = Me.BarTopDockSite
        '
        'BarBottomDockSite
        '
        Me.BarBottomDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.BarBottomDockSite.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarBottomDockSite.Location = New System.Drawing.Point(2, 747)
        Me.BarBottomDockSite.Name = StringResolver.GetString(-780208326)
        Me.BarBottomDockSite.NeedsLayout = False
        Me.BarBottomDockSite.Size = New System.Drawing.Size(1100, 0)
        Me.BarBottomDockSite.TabIndex = 139
        Me.BarBottomDockSite.TabStop = False
        '
        'BarLeftDockSite
        '
        Me.BarLeftDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.BarLeftDockSite.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarLeftDockSite.Location = New System.Drawing.Point(2, 1)
        Me.BarLeftDockSite.Name = StringResolver.GetString(-780208942)
        Me.BarLeftDockSite.NeedsLayout = False
        Me.BarLeftDockSite.Size = New System.Drawing.Size(0, 746)
        Me.BarLeftDockSite.TabIndex = 136
        Me.BarLeftDockSite.TabStop = False
        '
        'BarRightDockSite
        '
        Me.BarRightDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.BarRightDockSite.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarRightDockSite.Location = New System.Drawing.Point(1102, 1)
        Me.BarRightDockSite.Name = StringResolver.GetString(-780208916)
        Me.BarRightDockSite.NeedsLayout = False
        Me.BarRightDockSite.Size = New System.Drawing.Size(0, 746)
        Me.BarRightDockSite.TabIndex = 137
        Me.BarRightDockSite.TabStop = False
        '
        'BarTopDockSite
        '
        Me.BarTopDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.BarTopDockSite.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarTopDockSite.Location = New System.Drawing.Point(2, 1)
        Me.BarTopDockSite.Name = StringResolver.GetString(-780209017)
        Me.BarTopDockSite.NeedsLayout = False
        Me.BarTopDockSite.Size = New System.Drawing.Size(1100, 0)
        Me.BarTopDockSite.TabIndex = 138
        Me.BarTopDockSite.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.DotNetBarManager1.SetContextMenuEx(Me.ContextMenuStrip1, StringResolver.GetString(-780209008))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DisplayWorkToolsToolStripMenuItem, Me.ViewRemindersToolStripMenuItem, Me.ToolStripMenuItem1, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = StringResolver.GetString(-780208992)
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(184, 76)
        '
        'DisplayWorkToolsToolStripMenuItem
        '
        Me.DisplayWorkToolsToolStripMenuItem.Name = StringResolver.GetString(-780208968)
        Me.DisplayWorkToolsToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.DisplayWorkToolsToolStripMenuItem.Text = StringResolver.GetString(-780209056)
        '
        'ViewRemindersToolStripMenuItem
        '
        Me.ViewRemindersToolStripMenuItem.Name = StringResolver.GetString(-780209031)
        Me.ViewRemindersToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ViewRemindersToolStripMenuItem.Text = StringResolver.GetString(-780209118)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = StringResolver.GetString(-780209089)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(180, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = StringResolver.GetString(-780208684)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ExitToolStripMenuItem.Text = StringResolver.GetString(-780208664)
        '
        'RibbonControl2
        '
        Me.RibbonControl2.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RibbonControl2.BackgroundStyle.BackColorGradientAngle = 90
        Me.RibbonControl2.CaptionVisible = True
        Me.RibbonControl2.Controls.Add(Me.RibbonPanel4)
        Me.RibbonControl2.Controls.Add(Me.RibbonPanel5)
        Me.RibbonControl2.Controls.Add(Me.RibbonPanel7)
        Me.RibbonControl2.Controls.Add(Me.MainRibbonPanel)
        Me.RibbonControl2.Controls.Add(Me.RibbonPanel1)
        Me.RibbonControl2.Controls.Add(Me.RibbonPanel2)
        Me.RibbonControl2.Controls.Add(Me.RibbonPanel3)
        Me.RibbonControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.RibbonControl2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RibbonTabItem1, Me.SecondaryRibbonTab, Me.HomeRibbonTab, Me.RibbonTabItem2})
        Me.RibbonControl2.Location = New System.Drawing.Point(2, 1)
        Me.RibbonControl2.Name = StringResolver.GetString(-780208641)
        Me.RibbonControl2.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.RibbonControl2.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2})
        Me.RibbonControl2.Size = New System.Drawing.Size(1100, 155)
        Me.RibbonControl2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonControl2.TabGroupHeight = 14
        Me.RibbonControl2.TabGroups.AddRange(New DevComponents.DotNetBar.RibbonTabItemGroup() {Me.RibbonTabItemGroup1})
        Me.RibbonControl2.TabGroupsVisible = True
        Me.RibbonControl2.TabIndex = 141
        '
        'RibbonPanel4
        '
        Me.RibbonPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonPanel4.Controls.Add(Me.SecondaryRibbonBar)
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar2)
        Me.RibbonPanel4.Controls.Add(Me.PropertyRibbon)
        Me.RibbonPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel4.Location = New System.Drawing.Point(0, 51)
        Me.RibbonPanel4.Name = StringResolver.GetString(-780208760)
        Me.RibbonPanel4.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel4.Size = New System.Drawing.Size(1100, 102)
        Me.RibbonPanel4.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.RibbonPanel4.Style.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(237, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(255, Byte), Integer)), 1.0!)})
        Me.RibbonPanel4.Style.BackColorGradientAngle = 90
        Me.RibbonPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.RibbonPanel4.Style.BorderBottomWidth = 1
        Me.RibbonPanel4.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.RibbonPanel4.Style.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.RibbonPanel4.Style.BorderColorLight = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RibbonPanel4.Style.BorderColorLight2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RibbonPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.RibbonPanel4.Style.BorderLeftWidth = 1
        Me.RibbonPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.RibbonPanel4.Style.BorderRightWidth = 1
        Me.RibbonPanel4.Style.BorderTopWidth = 1
        Me.RibbonPanel4.Style.CornerDiameter = 3
        Me.RibbonPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.RibbonPanel4.Style.CornerTypeTopLeft = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel4.Style.CornerTypeTopRight = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel4.TabIndex = 5
        '
        'SecondaryRibbonBar
        '
        Me.SecondaryRibbonBar.AutoOverflowEnabled = True
        Me.SecondaryRibbonBar.BackColor = System.Drawing.Color.Transparent
        Me.SecondaryRibbonBar.BackgroundMouseOverStyle.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(253, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(250, Byte), Integer)), 1.0!)})
        Me.SecondaryRibbonBar.BackgroundMouseOverStyle.BackColorGradientAngle = 90
        Me.SecondaryRibbonBar.BackgroundMouseOverStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SecondaryRibbonBar.BackgroundMouseOverStyle.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.SecondaryRibbonBar.BackgroundMouseOverStyle.BorderColorLight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SecondaryRibbonBar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Control
        Me.SecondaryRibbonBar.BackgroundStyle.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(237, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(255, Byte), Integer)), 1.0!)})
        Me.SecondaryRibbonBar.BackgroundStyle.BackColorGradientAngle = 90
        Me.SecondaryRibbonBar.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.SecondaryRibbonBar.BackgroundStyle.BorderBottomWidth = 1
        Me.SecondaryRibbonBar.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.SecondaryRibbonBar.BackgroundStyle.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.SecondaryRibbonBar.BackgroundStyle.BorderColorLight = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.SecondaryRibbonBar.BackgroundStyle.BorderColorLight2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SecondaryRibbonBar.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.SecondaryRibbonBar.BackgroundStyle.BorderLeftWidth = 1
        Me.SecondaryRibbonBar.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.SecondaryRibbonBar.BackgroundStyle.BorderRightWidth = 1
        Me.SecondaryRibbonBar.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.SecondaryRibbonBar.BackgroundStyle.BorderTopWidth = 1
        Me.SecondaryRibbonBar.BackgroundStyle.CornerDiameter = 3
        Me.SecondaryRibbonBar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.SecondaryRibbonBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4, Me.ButtonItem3, Me.OctonaryButton, Me.HelpButton1})
        Me.SecondaryRibbonBar.Location = New System.Drawing.Point(769, 0)
        Me.SecondaryRibbonBar.Name = StringResolver.GetString(-780208729)
        Me.SecondaryRibbonBar.Size = New System.Drawing.Size(234, 99)
        Me.SecondaryRibbonBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.SecondaryRibbonBar.TabIndex = 4
        Me.SecondaryRibbonBar.Text = StringResolver.GetString(-780208716)
        Me.SecondaryRibbonBar.TitleStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.SecondaryRibbonBar.TitleStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SecondaryRibbonBar.TitleStyle.BackColorGradientAngle = 90
        Me.SecondaryRibbonBar.TitleStyle.PaddingBottom = 1
        Me.SecondaryRibbonBar.TitleStyle.PaddingTop = 1
        Me.SecondaryRibbonBar.TitleStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.SecondaryRibbonBar.TitleStyle.TextColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.SecondaryRibbonBar.TitleStyleMouseOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SecondaryRibbonBar.TitleStyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SecondaryRibbonBar.TitleStyleMouseOver.BackColorGradientAngle = 90
        Me.SecondaryRibbonBar.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.SecondaryRibbonBar.TitleStyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(170, Byte), Integer))
        '
        'ButtonItem4
        '
        Me.ButtonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem4.Image = CType(resources.GetObject(StringResolver.GetString(-780208827)), System.Drawing.Image)
        Me.ButtonItem4.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItem4.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem4.Name = StringResolver.GetString(-780208803)
        Me.HelpTooltip.SetSuperTooltip(Me.ButtonItem4, New DevComponents.DotNetBar.SuperTooltipInfo(StringResolver.GetString(-780208789), "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.ButtonItem4.Text = StringResolver.GetString(-780208894)
        '
        'ButtonItem3
        '
        Me.ButtonItem3.BeginGroup = True
        Me.ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem3.Image = CType(resources.GetObject(StringResolver.GetString(-780208875)), System.Drawing.Image)
        Me.ButtonItem3.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem3.Name = StringResolver.GetString(-780208863)
        Me.HelpTooltip.SetSuperTooltip(Me.ButtonItem3, New DevComponents.DotNetBar.SuperTooltipInfo(StringResolver.GetString(-780208789), "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.ButtonItem3.Text = StringResolver.GetString(-780208845)
        '
        'OctonaryButton
        '
        Me.OctonaryButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.OctonaryButton.Checked = True
        Me.OctonaryButton.Icon = CType(resources.GetObject(StringResolver.GetString(-780219705)), System.Drawing.Icon)
        Me.OctonaryButton.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.OctonaryButton.Name = StringResolver.GetString(-780219696)
        Me.HelpTooltip.SetSuperTooltip(Me.OctonaryButton, New DevComponents.DotNetBar.SuperTooltipInfo(StringResolver.GetString(-780208789), "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.OctonaryButton.Text = StringResolver.GetString(-780219680)
        '
        'HelpButton1
        '
        Me.HelpButton1.BeginGroup = True
        Me.HelpButton1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.HelpButton1.Image = CType(resources.GetObject(StringResolver.GetString(-780219663)), System.Drawing.Image)
        Me.HelpButton1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.HelpButton1.Name = StringResolver.GetString(-780219767)
        Me.HelpTooltip.SetSuperTooltip(Me.HelpButton1, New DevComponents.DotNetBar.SuperTooltipInfo(StringResolver.GetString(-780208789), "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.HelpButton1.Text = StringResolver.GetString(-780219737)
        '
        'RibbonBar2
        '
        Me.RibbonBar2.AutoOverflowEnabled = True
        Me.RibbonBar2.BackColor = System.Drawing.Color.Transparent
        Me.RibbonBar2.BackgroundMouseOverStyle.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(253, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(250, Byte), Integer)), 1.0!)})
        Me.RibbonBar2.BackgroundMouseOverStyle.BackColorGradientAngle = 90
        Me.RibbonBar2.BackgroundMouseOverStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RibbonBar2.BackgroundMouseOverStyle.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.RibbonBar2.BackgroundMouseOverStyle.BorderColorLight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RibbonBar2.BackgroundStyle.BackColor = System.Drawing.SystemColors.Control
        Me.RibbonBar2.BackgroundStyle.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(237, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(255, Byte), Integer)), 1.0!)})
        Me.RibbonBar2.BackgroundStyle.BackColorGradientAngle = 90
        Me.RibbonBar2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.RibbonBar2.BackgroundStyle.BorderBottomWidth = 1
        Me.RibbonBar2.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.RibbonBar2.BackgroundStyle.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.RibbonBar2.BackgroundStyle.BorderColorLight = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.RibbonBar2.BackgroundStyle.BorderColorLight2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RibbonBar2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.RibbonBar2.BackgroundStyle.BorderLeftWidth = 1
        Me.RibbonBar2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.RibbonBar2.BackgroundStyle.BorderRightWidth = 1
        Me.RibbonBar2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.RibbonBar2.BackgroundStyle.BorderTopWidth = 1
        Me.RibbonBar2.BackgroundStyle.CornerDiameter = 3
        Me.RibbonBar2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.RibbonBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SecondaryButton, Me.TertiaryButton, Me.QuaternaryButton, Me.QuinaryButton, Me.SenaryButton})
        Me.RibbonBar2.Location = New System.Drawing.Point(431, 0)
        Me.RibbonBar2.MaximumOverflowTextLength = 10
        Me.RibbonBar2.Name = StringResolver.GetString(-780219734)
        Me.RibbonBar2.Size = New System.Drawing.Size(336, 99)
        Me.RibbonBar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar2.TabIndex = 2
        Me.RibbonBar2.Text = StringResolver.GetString(-780219717)
        Me.RibbonBar2.TitleStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.RibbonBar2.TitleStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.RibbonBar2.TitleStyle.BackColorGradientAngle = 90
        Me.RibbonBar2.TitleStyle.PaddingBottom = 1
        Me.RibbonBar2.TitleStyle.PaddingTop = 1
        Me.RibbonBar2.TitleStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonBar2.TitleStyle.TextColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.RibbonBar2.TitleStyleMouseOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RibbonBar2.TitleStyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RibbonBar2.TitleStyleMouseOver.BackColorGradientAngle = 90
        Me.RibbonBar2.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonBar2.TitleStyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(170, Byte), Integer))
        '
        'SecondaryButton
        '
        Me.SecondaryButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.SecondaryButton.Image = CType(resources.GetObject(StringResolver.GetString(-780219830)), System.Drawing.Image)
        Me.SecondaryButton.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.SecondaryButton.Name = StringResolver.GetString(-780219806)
        Me.HelpTooltip.SetSuperTooltip(Me.SecondaryButton, New DevComponents.DotNetBar.SuperTooltipInfo(StringResolver.GetString(-780219792), "", StringResolver.GetString(-780219892), Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.SecondaryButton.Text = StringResolver.GetString(-780219443)
        '
        'TertiaryButton
        '
        Me.TertiaryButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TertiaryButton.Image = CType(resources.GetObject(StringResolver.GetString(-780219418)), System.Drawing.Image)
        Me.TertiaryButton.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.TertiaryButton.Name = StringResolver.GetString(-780219398)
        Me.HelpTooltip.SetSuperTooltip(Me.TertiaryButton, New DevComponents.DotNetBar.SuperTooltipInfo(StringResolver.GetString(-780207613), "", StringResolver.GetString(-780219500), Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.TertiaryButton.Text = StringResolver.GetString(-780207613)
        '
        'QuaternaryButton
        '
        Me.QuaternaryButton.BeginGroup = True
        Me.QuaternaryButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.QuaternaryButton.Icon = CType(resources.GetObject(StringResolver.GetString(-780219566)), System.Drawing.Icon)
        Me.QuaternaryButton.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.QuaternaryButton.Name = StringResolver.GetString(-780207560)
        Me.HelpTooltip.SetSuperTooltip(Me.QuaternaryButton, New DevComponents.DotNetBar.SuperTooltipInfo(StringResolver.GetString(-780219542), "", StringResolver.GetString(-780219644), Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.QuaternaryButton.Text = StringResolver.GetString(-780220215)
        '
        'QuinaryButton
        '
        Me.QuinaryButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.QuinaryButton.Icon = CType(resources.GetObject(StringResolver.GetString(-780220191)), System.Drawing.Icon)
        Me.QuinaryButton.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.QuinaryButton.Name = StringResolver.GetString(-780220283)
        Me.HelpTooltip.SetSuperTooltip(Me.QuinaryButton, New DevComponents.DotNetBar.SuperTooltipInfo(StringResolver.GetString(-780220260), "", StringResolver.GetString(-780220248), Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.QuinaryButton.Text = StringResolver.GetString(-780220292)
        '
        'SenaryButton
        '
        Me.SenaryButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.SenaryButton.Icon = CType(resources.GetObject(StringResolver.GetString(-780220397)), System.Drawing.Icon)
        Me.SenaryButton.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.SenaryButton.Name = StringResolver.GetString(-780220375)
        Me.HelpTooltip.SetSuperTooltip(Me.SenaryButton, New DevComponents.DotNetBar.SuperTooltipInfo(StringResolver.GetString(-780219966), "", StringResolver.GetString(-780219940), Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.SenaryButton.Text = StringResolver.GetString(-780219970)
        '
        'PropertyRibbon
        '
        Me.PropertyRibbon.AutoOverflowEnabled = True
        Me.PropertyRibbon.BackColor = System.Drawing.Color.Transparent
        Me.PropertyRibbon.DialogLauncherVisible = True
        Me.PropertyRibbon.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TrigintaFourButton, Me.ButtonItem5, Me.ButtonItem6, Me.RentRollButton, Me.ButtonItem1, Me.QuinaryItemContainer})
        Me.PropertyRibbon.Location = New System.Drawing.Point(3, 0)
        Me.PropertyRibbon.Name = StringResolver.GetString(-780220087)
        Me.PropertyRibbon.Size = New System.Drawing.Size(426, 99)
        Me.PropertyRibbon.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PropertyRibbon.TabIndex = 0
        Me.PropertyRibbon.Text = StringResolver.GetString(-780220062)
        Me.PropertyRibbon.TitleStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.PropertyRibbon.TitleStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PropertyRibbon.TitleStyle.BackColorGradientAngle = 90
        Me.PropertyRibbon.TitleStyle.PaddingBottom = 1
        Me.PropertyRibbon.TitleStyle.PaddingTop = 1
        Me.PropertyRibbon.TitleStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.PropertyRibbon.TitleStyle.TextColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.PropertyRibbon.TitleStyleMouseOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PropertyRibbon.TitleStyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PropertyRibbon.TitleStyleMouseOver.BackColorGradientAngle = 90
        Me.PropertyRibbon.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.PropertyRibbon.TitleStyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(170, Byte), Integer))
        '
        'TrigintaFourButton
        '
        Me.TrigintaFourButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TrigintaFourButton.Icon = CType(resources.GetObject(StringResolver.GetString(-780220045)), System.Drawing.Icon)
        Me.TrigintaFourButton.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.TrigintaFourButton.Name = StringResolver.GetString(-780220150)
        Me.TrigintaFourButton.Text = StringResolver.GetString(-780220136)
        '
        'ButtonItem5
        '
        Me.ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem5.Image = CType(resources.GetObject(StringResolver.GetString(-780220098)), System.Drawing.Image)
        Me.ButtonItem5.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem5.Name = StringResolver.GetString(-780218665)
        Me.ButtonItem5.Text = StringResolver.GetString(-780218654)
        '
        'ButtonItem6
        '
        Me.ButtonItem6.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem6.Image = CType(resources.GetObject(StringResolver.GetString(-780218631)), System.Drawing.Image)
        Me.ButtonItem6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem6.Name = StringResolver.GetString(-780218736)
        Me.HelpTooltip.SetSuperTooltip(Me.ButtonItem6, New DevComponents.DotNetBar.SuperTooltipInfo(StringResolver.GetString(-780218719), "", StringResolver.GetString(-780218695), Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.System))
        Me.ButtonItem6.Text = StringResolver.GetString(-780218861)
        '
        'RentRollButton
        '
        Me.RentRollButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.RentRollButton.Image = CType(resources.GetObject(StringResolver.GetString(-780218835)), System.Drawing.Image)
        Me.RentRollButton.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.RentRollButton.Name = StringResolver.GetString(-780218432)
        Me.HelpTooltip.SetSuperTooltip(Me.RentRollButton, New DevComponents.DotNetBar.SuperTooltipInfo(StringResolver.GetString(-780218719), "", StringResolver.GetString(-780218695), Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.System))
        Me.RentRollButton.Text = StringResolver.GetString(-780218403)
        '
        'ButtonItem1
        '
        Me.ButtonItem1.BeginGroup = True
        Me.ButtonItem1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem1.Image = CType(resources.GetObject(StringResolver.GetString(-780218390)), System.Drawing.Image)
        Me.ButtonItem1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem1.Name = StringResolver.GetString(-780218494)
        Me.ButtonItem1.Text = StringResolver.GetString(-780218480)
        '
        'QuinaryItemContainer
        '
        Me.QuinaryItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.QuinaryItemContainer.MinimumSize = New System.Drawing.Size(0, 0)
        Me.QuinaryItemContainer.Name = StringResolver.GetString(-780218455)
        Me.QuinaryItemContainer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TrigintaOneButton, Me.TrigintaTwoButton, Me.TrigintaFiveButton})
        '
        'TrigintaOneButton
        '
        Me.TrigintaOneButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TrigintaOneButton.Icon = CType(resources.GetObject(StringResolver.GetString(-780218558)), System.Drawing.Icon)
        Me.TrigintaOneButton.Name = StringResolver.GetString(-780218532)
        Me.TrigintaOneButton.Text = StringResolver.GetString(-780218515)
        '
        'TrigintaTwoButton
        '
        Me.TrigintaTwoButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TrigintaTwoButton.Name = StringResolver.GetString(-780218622)
        Me.TrigintaTwoButton.Text = StringResolver.GetString(-780218597)
        '
        'TrigintaFiveButton
        '
        Me.TrigintaFiveButton.BeginGroup = True
        Me.TrigintaFiveButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TrigintaFiveButton.Icon = CType(resources.GetObject(StringResolver.GetString(-780218569)), System.Drawing.Icon)
        Me.TrigintaFiveButton.Name = StringResolver.GetString(-780219192)
        Me.TrigintaFiveButton.Text = StringResolver.GetString(-780219168)
        '
        'RibbonPanel5
        '
        Me.RibbonPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonPanel5.Controls.Add(Me.TertiaryRibbonBarItem)
        Me.RibbonPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel5.Location = New System.Drawing.Point(0, 0)
        Me.RibbonPanel5.Name = StringResolver.GetString(-780219137)
        Me.RibbonPanel5.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel5.Size = New System.Drawing.Size(1100, 153)
        Me.RibbonPanel5.TabIndex = 7
        Me.RibbonPanel5.Visible = False
        '
        'TertiaryRibbonBarItem
        '
        Me.TertiaryRibbonBarItem.AutoOverflowEnabled = True
        Me.TertiaryRibbonBarItem.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.AddVendorButton, Me.ManageInventoryButton, Me.ManagePOButton, Me.ManageCorrectiveButton})
        Me.TertiaryRibbonBarItem.Location = New System.Drawing.Point(3, 0)
        Me.TertiaryRibbonBarItem.Name = StringResolver.GetString(-780219254)
        Me.TertiaryRibbonBarItem.Size = New System.Drawing.Size(298, 99)
        Me.TertiaryRibbonBarItem.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.TertiaryRibbonBarItem.TabIndex = 0
        Me.TertiaryRibbonBarItem.Text = StringResolver.GetString(-780219237)
        '
        'AddVendorButton
        '
        Me.AddVendorButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.AddVendorButton.Image = CType(resources.GetObject(StringResolver.GetString(-780219221)), System.Drawing.Image)
        Me.AddVendorButton.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.AddVendorButton.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.AddVendorButton.Name = StringResolver.GetString(-780219313)
        Me.AddVendorButton.Text = StringResolver.GetString(-780219303)
        '
        'ManageInventoryButton
        '
        Me.ManageInventoryButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ManageInventoryButton.Image = CType(resources.GetObject(StringResolver.GetString(-780219278)), System.Drawing.Image)
        Me.ManageInventoryButton.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ManageInventoryButton.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ManageInventoryButton.Name = StringResolver.GetString(-780219376)
        Me.ManageInventoryButton.Text = StringResolver.GetString(-780219340)
        '
        'ManagePOButton
        '
        Me.ManagePOButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ManagePOButton.Image = CType(resources.GetObject(StringResolver.GetString(-780218932)), System.Drawing.Image)
        Me.ManagePOButton.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ManagePOButton.Name = StringResolver.GetString(-780218909)
        Me.ManagePOButton.Text = StringResolver.GetString(-780218884)
        '
        'ManageCorrectiveButton
        '
        Me.ManageCorrectiveButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ManageCorrectiveButton.Image = CType(resources.GetObject(StringResolver.GetString(-780218980)), System.Drawing.Image)
        Me.ManageCorrectiveButton.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ManageCorrectiveButton.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ManageCorrectiveButton.Name = StringResolver.GetString(-780218949)
        Me.ManageCorrectiveButton.Text = StringResolver.GetString(-780219044)
        '
        'RibbonPanel7
        '
        Me.RibbonPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonPanel7.Controls.Add(Me.RibbonBar6)
        Me.RibbonPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel7.Location = New System.Drawing.Point(0, 0)
        Me.RibbonPanel7.Name = StringResolver.GetString(-780219024)
        Me.RibbonPanel7.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel7.Size = New System.Drawing.Size(1100, 153)
        Me.RibbonPanel7.TabIndex = 8
        Me.RibbonPanel7.Visible = False
        '
        'RibbonBar6
        '
        Me.RibbonBar6.AutoOverflowEnabled = True
        Me.RibbonBar6.BackColor = System.Drawing.Color.Transparent
        Me.RibbonBar6.Controls.Add(Me.Label2)
        Me.RibbonBar6.Controls.Add(Me.DateTimePicker2)
        Me.RibbonBar6.Controls.Add(Me.DateTimePicker1)
        Me.RibbonBar6.Controls.Add(Me.Label1)
        Me.RibbonBar6.Controls.Add(Me.UnitIdCombo)
        Me.RibbonBar6.Controls.Add(Me.Label5)
        Me.RibbonBar6.Controls.Add(Me.UnitNameCombo)
        Me.RibbonBar6.Controls.Add(Me.PropertyIdCombo)
        Me.RibbonBar6.Controls.Add(Me.PropertyNameCombo)
        Me.RibbonBar6.Controls.Add(Me.Label3)
        Me.RibbonBar6.Controls.Add(Me.FormFileBox)
        Me.RibbonBar6.Controls.Add(Me.Label4)
        Me.RibbonBar6.Controls.Add(Me.PrintForm)
        Me.RibbonBar6.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar6.MinimumSize = New System.Drawing.Size(632, 0)
        Me.RibbonBar6.Name = StringResolver.GetString(-780219121)
        Me.RibbonBar6.Size = New System.Drawing.Size(632, 99)
        Me.RibbonBar6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar6.TabIndex = 5
        Me.RibbonBar6.Text = StringResolver.GetString(-780219108)
        Me.RibbonBar6.TitleStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.RibbonBar6.TitleStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.RibbonBar6.TitleStyle.BackColorGradientAngle = 90
        Me.RibbonBar6.TitleStyle.PaddingBottom = 1
        Me.RibbonBar6.TitleStyle.PaddingTop = 1
        Me.RibbonBar6.TitleStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonBar6.TitleStyle.TextColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.RibbonBar6.TitleStyleMouseOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RibbonBar6.TitleStyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RibbonBar6.TitleStyleMouseOver.BackColorGradientAngle = 90
        Me.RibbonBar6.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonBar6.TitleStyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(170, Byte), Integer))
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(293, 38)
        Me.Label2.Name = StringResolver.GetString(-780211278)
        Me.Label2.Size = New System.Drawing.Size(53, 14)
        Me.Label2.TabIndex = 172
        Me.Label2.Text = StringResolver.GetString(-780219104)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.Location = New System.Drawing.Point(352, 35)
        Me.DateTimePicker2.Name = StringResolver.GetString(-780219088)
        Me.DateTimePicker2.Size = New System.Drawing.Size(86, 20)
        Me.DateTimePicker2.TabIndex = 171
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(352, 12)
        Me.DateTimePicker1.Name = StringResolver.GetString(-780221750)
        Me.DateTimePicker1.Size = New System.Drawing.Size(86, 20)
        Me.DateTimePicker1.TabIndex = 169
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(292, 15)
        Me.Label1.Name = StringResolver.GetString(-780211669)
        Me.Label1.Size = New System.Drawing.Size(54, 14)
        Me.Label1.TabIndex = 170
        Me.Label1.Text = StringResolver.GetString(-780221724)
        '
        'UnitIdCombo
        '
        Me.UnitIdCombo.FormattingEnabled = True
        Me.UnitIdCombo.Location = New System.Drawing.Point(214, 66)
        Me.UnitIdCombo.Name = StringResolver.GetString(-780221705)
        Me.UnitIdCombo.Size = New System.Drawing.Size(11, 22)
        Me.UnitIdCombo.TabIndex = 168
        Me.UnitIdCombo.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(17, 41)
        Me.Label5.Name = StringResolver.GetString(-780212257)
        Me.Label5.Size = New System.Drawing.Size(31, 14)
        Me.Label5.TabIndex = 167
        Me.Label5.Text = StringResolver.GetString(-780221819)
        '
        'UnitNameCombo
        '
        Me.UnitNameCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitNameCombo.FormattingEnabled = True
        Me.UnitNameCombo.Location = New System.Drawing.Point(79, 34)
        Me.UnitNameCombo.Name = StringResolver.GetString(-780221815)
        Me.UnitNameCombo.Size = New System.Drawing.Size(204, 22)
        Me.UnitNameCombo.TabIndex = 166
        '
        'PropertyIdCombo
        '
        Me.PropertyIdCombo.FormattingEnabled = True
        Me.PropertyIdCombo.Location = New System.Drawing.Point(195, 66)
        Me.PropertyIdCombo.Name = StringResolver.GetString(-780221787)
        Me.PropertyIdCombo.Size = New System.Drawing.Size(11, 22)
        Me.PropertyIdCombo.TabIndex = 165
        Me.PropertyIdCombo.Visible = False
        '
        'PropertyNameCombo
        '
        Me.PropertyNameCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PropertyNameCombo.FormattingEnabled = True
        Me.PropertyNameCombo.Location = New System.Drawing.Point(79, 10)
        Me.PropertyNameCombo.Name = StringResolver.GetString(-780221761)
        Me.PropertyNameCombo.Size = New System.Drawing.Size(204, 22)
        Me.PropertyNameCombo.TabIndex = 164
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(17, 13)
        Me.Label3.Name = StringResolver.GetString(-780211357)
        Me.Label3.Size = New System.Drawing.Size(56, 14)
        Me.Label3.TabIndex = 163
        Me.Label3.Text = StringResolver.GetString(-780221865)
        '
        'FormFileBox
        '
        Me.FormFileBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FormFileBox.FormattingEnabled = True
        Me.FormFileBox.Location = New System.Drawing.Point(481, 15)
        Me.FormFileBox.Name = StringResolver.GetString(-780221852)
        Me.FormFileBox.Size = New System.Drawing.Size(140, 22)
        Me.FormFileBox.TabIndex = 162
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(444, 18)
        Me.Label4.Name = StringResolver.GetString(-780212016)
        Me.Label4.Size = New System.Drawing.Size(31, 14)
        Me.Label4.TabIndex = 161
        Me.Label4.Text = StringResolver.GetString(-780221838)
        '
        'PrintForm
        '
        Me.PrintForm.ColorScheme.DockSiteBackColorGradientAngle = 0
        Me.PrintForm.Location = New System.Drawing.Point(546, 41)
        Me.PrintForm.Name = StringResolver.GetString(-780221831)
        Me.PrintForm.Size = New System.Drawing.Size(75, 23)
        Me.PrintForm.TabIndex = 160
        Me.PrintForm.Text = StringResolver.GetString(-780221943)
        '
        'MainRibbonPanel
        '
        Me.MainRibbonPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.MainRibbonPanel.Controls.Add(Me.TertiaryRibbonBar)
        Me.MainRibbonPanel.Controls.Add(Me.HomeRibbonBar)
        Me.MainRibbonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainRibbonPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainRibbonPanel.Name = StringResolver.GetString(-780221925)
        Me.MainRibbonPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.MainRibbonPanel.Size = New System.Drawing.Size(1100, 153)
        Me.MainRibbonPanel.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.MainRibbonPanel.Style.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(237, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(255, Byte), Integer)), 1.0!)})
        Me.MainRibbonPanel.Style.BackColorGradientAngle = 90
        Me.MainRibbonPanel.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.MainRibbonPanel.Style.BorderBottomWidth = 1
        Me.MainRibbonPanel.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.MainRibbonPanel.Style.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.MainRibbonPanel.Style.BorderColorLight = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.MainRibbonPanel.Style.BorderColorLight2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainRibbonPanel.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.MainRibbonPanel.Style.BorderLeftWidth = 1
        Me.MainRibbonPanel.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.MainRibbonPanel.Style.BorderRightWidth = 1
        Me.MainRibbonPanel.Style.BorderTopWidth = 1
        Me.MainRibbonPanel.Style.CornerDiameter = 3
        Me.MainRibbonPanel.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.MainRibbonPanel.Style.CornerTypeTopLeft = DevComponents.DotNetBar.eCornerType.Square
        Me.MainRibbonPanel.Style.CornerTypeTopRight = DevComponents.DotNetBar.eCornerType.Square
        Me.MainRibbonPanel.TabIndex = 6
        Me.MainRibbonPanel.Visible = False
        '
        'TertiaryRibbonBar
        '
        Me.TertiaryRibbonBar.AutoOverflowEnabled = True
        Me.TertiaryRibbonBar.BackColor = System.Drawing.Color.Transparent
        Me.TertiaryRibbonBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SecondaryItemContainer, Me.TertiaryItemContainer})
        Me.TertiaryRibbonBar.Location = New System.Drawing.Point(224, 0)
        Me.TertiaryRibbonBar.Name = StringResolver.GetString(-780221898)
        Me.TertiaryRibbonBar.Size = New System.Drawing.Size(181, 99)
        Me.TertiaryRibbonBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.TertiaryRibbonBar.TabIndex = 1
        Me.TertiaryRibbonBar.Text = StringResolver.GetString(-780221497)
        Me.TertiaryRibbonBar.TitleStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.TertiaryRibbonBar.TitleStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TertiaryRibbonBar.TitleStyle.BackColorGradientAngle = 90
        Me.TertiaryRibbonBar.TitleStyle.PaddingBottom = 1
        Me.TertiaryRibbonBar.TitleStyle.PaddingTop = 1
        Me.TertiaryRibbonBar.TitleStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.TertiaryRibbonBar.TitleStyle.TextColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.TertiaryRibbonBar.TitleStyleMouseOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TertiaryRibbonBar.TitleStyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TertiaryRibbonBar.TitleStyleMouseOver.BackColorGradientAngle = 90
        Me.TertiaryRibbonBar.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.TertiaryRibbonBar.TitleStyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(170, Byte), Integer))
        '
        'SecondaryItemContainer
        '
        Me.SecondaryItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.SecondaryItemContainer.MinimumSize = New System.Drawing.Size(0, 0)
        Me.SecondaryItemContainer.Name = StringResolver.GetString(-780221494)
        Me.SecondaryItemContainer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem7, Me.QuindenaryButton, Me.SexdenaryButton})
        '
        'ButtonItem7
        '
        Me.ButtonItem7.Name = StringResolver.GetString(-780221465)
        Me.ButtonItem7.Text = StringResolver.GetString(-780221451)
        '
        'QuindenaryButton
        '
        Me.QuindenaryButton.Name = StringResolver.GetString(-780221556)
        Me.QuindenaryButton.PopupType = DevComponents.DotNetBar.ePopupType.ToolBar
        Me.QuindenaryButton.Text = StringResolver.GetString(-780221541)
        '
        'SexdenaryButton
        '
        Me.SexdenaryButton.Name = StringResolver.GetString(-780221525)
        Me.SexdenaryButton.PopupType = DevComponents.DotNetBar.ePopupType.ToolBar
        Me.SexdenaryButton.Text = StringResolver.GetString(-780221628)
        '
        'TertiaryItemContainer
        '
        Me.TertiaryItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.TertiaryItemContainer.MinimumSize = New System.Drawing.Size(0, 0)
        Me.TertiaryItemContainer.Name = StringResolver.GetString(-780221613)
        Me.TertiaryItemContainer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SeptendenaryButton, Me.OctodenaryButton, Me.VigenaryButton})
        '
        'SeptendenaryButton
        '
        Me.SeptendenaryButton.Name = StringResolver.GetString(-780221587)
        Me.SeptendenaryButton.Text = StringResolver.GetString(-780221694)
        '
        'OctodenaryButton
        '
        Me.OctodenaryButton.Name = StringResolver.GetString(-780221667)
        Me.OctodenaryButton.PopupType = DevComponents.DotNetBar.ePopupType.ToolBar
        Me.OctodenaryButton.Text = StringResolver.GetString(-780221654)
        '
        'VigenaryButton
        '
        Me.VigenaryButton.Name = StringResolver.GetString(-780221635)
        Me.VigenaryButton.PopupType = DevComponents.DotNetBar.ePopupType.ToolBar
        Me.VigenaryButton.Text = StringResolver.GetString(-780222262)
        '
        'HomeRibbonBar
        '
        Me.HomeRibbonBar.AutoOverflowEnabled = True
        Me.HomeRibbonBar.BackColor = System.Drawing.Color.Transparent
        Me.HomeRibbonBar.BackgroundMouseOverStyle.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(253, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(250, Byte), Integer)), 1.0!)})
        Me.HomeRibbonBar.BackgroundMouseOverStyle.BackColorGradientAngle = 90
        Me.HomeRibbonBar.BackgroundMouseOverStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HomeRibbonBar.BackgroundMouseOverStyle.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.HomeRibbonBar.BackgroundMouseOverStyle.BorderColorLight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HomeRibbonBar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Control
        Me.HomeRibbonBar.BackgroundStyle.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(237, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(255, Byte), Integer)), 1.0!)})
        Me.HomeRibbonBar.BackgroundStyle.BackColorGradientAngle = 90
        Me.HomeRibbonBar.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.HomeRibbonBar.BackgroundStyle.BorderBottomWidth = 1
        Me.HomeRibbonBar.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.HomeRibbonBar.BackgroundStyle.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.HomeRibbonBar.BackgroundStyle.BorderColorLight = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.HomeRibbonBar.BackgroundStyle.BorderColorLight2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HomeRibbonBar.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.HomeRibbonBar.BackgroundStyle.BorderLeftWidth = 1
        Me.HomeRibbonBar.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.HomeRibbonBar.BackgroundStyle.BorderRightWidth = 1
        Me.HomeRibbonBar.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.HomeRibbonBar.BackgroundStyle.BorderTopWidth = 1
        Me.HomeRibbonBar.BackgroundStyle.CornerDiameter = 3
        Me.HomeRibbonBar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.HomeRibbonBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.PrimaryItemContainer, Me.QuaternaryItemContainer})
        Me.HomeRibbonBar.Location = New System.Drawing.Point(3, 0)
        Me.HomeRibbonBar.Name = StringResolver.GetString(-780222244)
        Me.HomeRibbonBar.Size = New System.Drawing.Size(219, 99)
        Me.HomeRibbonBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.HomeRibbonBar.TabIndex = 0
        Me.HomeRibbonBar.Text = StringResolver.GetString(-780222227)
        Me.HomeRibbonBar.TitleStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.HomeRibbonBar.TitleStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.HomeRibbonBar.TitleStyle.BackColorGradientAngle = 90
        Me.HomeRibbonBar.TitleStyle.PaddingBottom = 1
        Me.HomeRibbonBar.TitleStyle.PaddingTop = 1
        Me.HomeRibbonBar.TitleStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.HomeRibbonBar.TitleStyle.TextColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.HomeRibbonBar.TitleStyleMouseOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HomeRibbonBar.TitleStyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HomeRibbonBar.TitleStyleMouseOver.BackColorGradientAngle = 90
        Me.HomeRibbonBar.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.HomeRibbonBar.TitleStyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(170, Byte), Integer))
        '
        'PrimaryItemContainer
        '
        Me.PrimaryItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.PrimaryItemContainer.MinimumSize = New System.Drawing.Size(0, 0)
        Me.PrimaryItemContainer.Name = StringResolver.GetString(-780222210)
        Me.PrimaryItemContainer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.UndenaryButton, Me.DuodenaryButton, Me.TredenaryButton})
        '
        'UndenaryButton
        '
        Me.UndenaryButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.UndenaryButton.Image = CType(resources.GetObject(StringResolver.GetString(-780222325)), System.Drawing.Image)
        Me.UndenaryButton.Name = StringResolver.GetString(-780222303)
        Me.UndenaryButton.Text = StringResolver.GetString(-780222275)
        '
        'DuodenaryButton
        '
        Me.DuodenaryButton.Name = StringResolver.GetString(-780222382)
        Me.DuodenaryButton.PopupType = DevComponents.DotNetBar.ePopupType.ToolBar
        Me.DuodenaryButton.Text = StringResolver.GetString(-780222355)
        '
        'TredenaryButton
        '
        Me.TredenaryButton.Name = StringResolver.GetString(-780222458)
        Me.TredenaryButton.PopupType = DevComponents.DotNetBar.ePopupType.ToolBar
        Me.TredenaryButton.Text = StringResolver.GetString(-780222433)
        '
        'QuaternaryItemContainer
        '
        Me.QuaternaryItemContainer.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.QuaternaryItemContainer.MinimumSize = New System.Drawing.Size(0, 0)
        Me.QuaternaryItemContainer.Name = StringResolver.GetString(-780222410)
        Me.QuaternaryItemContainer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem8})
        '
        'ButtonItem8
        '
        Me.ButtonItem8.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem8.Icon = CType(resources.GetObject(StringResolver.GetString(-780222016)), System.Drawing.Icon)
        Me.ButtonItem8.Name = StringResolver.GetString(-780221978)
        Me.ButtonItem8.Text = StringResolver.GetString(-780221965)
        '
        'RibbonPanel1
        '
        Me.RibbonPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonPanel1.Name = StringResolver.GetString(-780222066)
        Me.RibbonPanel1.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel1.Size = New System.Drawing.Size(1100, 153)
        Me.RibbonPanel1.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.RibbonPanel1.Style.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(237, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(255, Byte), Integer)), 1.0!)})
        Me.RibbonPanel1.Style.BackColorGradientAngle = 90
        Me.RibbonPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.RibbonPanel1.Style.BorderBottomWidth = 1
        Me.RibbonPanel1.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.RibbonPanel1.Style.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.RibbonPanel1.Style.BorderColorLight = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RibbonPanel1.Style.BorderColorLight2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RibbonPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.RibbonPanel1.Style.BorderLeftWidth = 1
        Me.RibbonPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.RibbonPanel1.Style.BorderRightWidth = 1
        Me.RibbonPanel1.Style.BorderTopWidth = 1
        Me.RibbonPanel1.Style.CornerDiameter = 3
        Me.RibbonPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.RibbonPanel1.Style.CornerTypeTopLeft = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel1.Style.CornerTypeTopRight = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel1.TabIndex = 1
        Me.RibbonPanel1.Visible = False
        '
        'RibbonPanel2
        '
        Me.RibbonPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.RibbonPanel2.Name = StringResolver.GetString(-780222051)
        Me.RibbonPanel2.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel2.Size = New System.Drawing.Size(1100, 153)
        Me.RibbonPanel2.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.RibbonPanel2.Style.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(237, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(255, Byte), Integer)), 1.0!)})
        Me.RibbonPanel2.Style.BackColorGradientAngle = 90
        Me.RibbonPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.RibbonPanel2.Style.BorderBottomWidth = 1
        Me.RibbonPanel2.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.RibbonPanel2.Style.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.RibbonPanel2.Style.BorderColorLight = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RibbonPanel2.Style.BorderColorLight2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RibbonPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.RibbonPanel2.Style.BorderLeftWidth = 1
        Me.RibbonPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.RibbonPanel2.Style.BorderRightWidth = 1
        Me.RibbonPanel2.Style.BorderTopWidth = 1
        Me.RibbonPanel2.Style.CornerDiameter = 3
        Me.RibbonPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.RibbonPanel2.Style.CornerTypeTopLeft = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel2.Style.CornerTypeTopRight = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel2.TabIndex = 4
        Me.RibbonPanel2.Visible = False
        '
        'RibbonPanel3
        '
        Me.RibbonPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel3.Location = New System.Drawing.Point(0, 0)
        Me.RibbonPanel3.Name = StringResolver.GetString(-780222040)
        Me.RibbonPanel3.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel3.Size = New System.Drawing.Size(1100, 153)
        Me.RibbonPanel3.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.RibbonPanel3.Style.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(237, Byte), Integer)), 15.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(255, Byte), Integer)), 1.0!)})
        Me.RibbonPanel3.Style.BackColorGradientAngle = 90
        Me.RibbonPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.RibbonPanel3.Style.BorderBottomWidth = 1
        Me.RibbonPanel3.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.RibbonPanel3.Style.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.RibbonPanel3.Style.BorderColorLight = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RibbonPanel3.Style.BorderColorLight2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RibbonPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.RibbonPanel3.Style.BorderLeftWidth = 1
        Me.RibbonPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.RibbonPanel3.Style.BorderRightWidth = 1
        Me.RibbonPanel3.Style.BorderTopWidth = 1
        Me.RibbonPanel3.Style.CornerDiameter = 3
        Me.RibbonPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.RibbonPanel3.Style.CornerTypeTopLeft = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.Style.CornerTypeTopRight = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.TabIndex = 3
        '
        'RibbonTabItem1
        '
        Me.RibbonTabItem1.Checked = True
        Me.RibbonTabItem1.Name = StringResolver.GetString(-780222137)
        Me.RibbonTabItem1.Panel = Me.RibbonPanel4
        Me.RibbonTabItem1.Text = StringResolver.GetString(-780209683)
        '
        'SecondaryRibbonTab
        '
        Me.SecondaryRibbonTab.Name = StringResolver.GetString(-780222128)
        Me.SecondaryRibbonTab.Panel = Me.RibbonPanel5
        Me.SecondaryRibbonTab.Text = StringResolver.GetString(-780222111)
        '
        'HomeRibbonTab
        '
        Me.HomeRibbonTab.Name = StringResolver.GetString(-780222082)
        Me.HomeRibbonTab.Panel = Me.MainRibbonPanel
        Me.HomeRibbonTab.Text = StringResolver.GetString(-780222082)
        '
        'RibbonTabItem2
        '
        Me.RibbonTabItem2.Name = StringResolver.GetString(-780222208)
        Me.RibbonTabItem2.Panel = Me.RibbonPanel7
        Me.RibbonTabItem2.Text = StringResolver.GetString(-780219108)
        '
        'ButtonItem2
        '
        Me.ButtonItem2.AutoExpandOnClick = True
        Me.ButtonItem2.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.ButtonItem2.Image = CType(resources.GetObject(StringResolver.GetString(-780222179)), System.Drawing.Image)
        Me.ButtonItem2.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem2.ImagePaddingHorizontal = 2
        Me.ButtonItem2.ImagePaddingVertical = 2
        Me.ButtonItem2.Name = StringResolver.GetString(-780222155)
        Me.ButtonItem2.ShowSubItems = False
        Me.ButtonItem2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer2})
        Me.ButtonItem2.Text = StringResolver.GetString(-780220733)
        '
        'ItemContainer2
        '
        Me.ItemContainer2.BackgroundStyle.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(247, Byte), Integer)), 4.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(243, Byte), Integer)), 4.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(239, Byte), Integer)), 1.0!)})
        Me.ItemContainer2.BackgroundStyle.PaddingBottom = 3
        Me.ItemContainer2.BackgroundStyle.PaddingLeft = 3
        Me.ItemContainer2.BackgroundStyle.PaddingRight = 3
        Me.ItemContainer2.BackgroundStyle.PaddingTop = 8
        Me.ItemContainer2.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer2.MinimumSize = New System.Drawing.Size(0, 0)
        Me.ItemContainer2.Name = StringResolver.GetString(-780220713)
        Me.ItemContainer2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer3, Me.ItemContainer6})
        '
        'ItemContainer3
        '
        Me.ItemContainer3.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.ItemContainer3.BackgroundStyle.BorderBottomWidth = 1
        Me.ItemContainer3.BackgroundStyle.BorderColor = System.Drawing.Color.White
        Me.ItemContainer3.BackgroundStyle.BorderColorLight = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.ItemContainer3.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.ItemContainer3.BackgroundStyle.BorderLeftWidth = 1
        Me.ItemContainer3.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.ItemContainer3.BackgroundStyle.BorderRightWidth = 1
        Me.ItemContainer3.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Etched
        Me.ItemContainer3.BackgroundStyle.BorderTopWidth = 1
        Me.ItemContainer3.BackgroundStyle.PaddingBottom = 2
        Me.ItemContainer3.BackgroundStyle.PaddingLeft = 2
        Me.ItemContainer3.BackgroundStyle.PaddingRight = 2
        Me.ItemContainer3.BackgroundStyle.PaddingTop = 2
        Me.ItemContainer3.ItemSpacing = 0
        Me.ItemContainer3.MinimumSize = New System.Drawing.Size(0, 0)
        Me.ItemContainer3.Name = StringResolver.GetString(-780220704)
        Me.ItemContainer3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer4, Me.ItemContainer5})
        '
        'ItemContainer4
        '
        Me.ItemContainer4.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ItemContainer4.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ItemContainer4.BackgroundStyle.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.ItemContainer4.BackgroundStyle.BorderRightWidth = 1
        Me.ItemContainer4.BackgroundStyle.PaddingRight = 1
        Me.ItemContainer4.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer4.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer4.Name = StringResolver.GetString(-780220675)
        Me.ItemContainer4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.NonaryButton, Me.ButtonItem9, Me.DenaryButton, Me.BackupProperty, Me.ExportButton, Me.PropertyAdmin})
        '
        'NonaryButton
        '
        Me.NonaryButton.BeginGroup = True
        Me.NonaryButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.NonaryButton.Image = CType(resources.GetObject(StringResolver.GetString(-780220778)), System.Drawing.Image)
        Me.NonaryButton.Name = StringResolver.GetString(-780220755)
        Me.NonaryButton.SubItemsExpandWidth = 24
        Me.NonaryButton.Text = StringResolver.GetString(-780212426)
        '
        'ButtonItem9
        '
        Me.ButtonItem9.BeginGroup = True
        Me.ButtonItem9.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem9.Icon = CType(resources.GetObject(StringResolver.GetString(-780220858)), System.Drawing.Icon)
        Me.ButtonItem9.Name = StringResolver.GetString(-780207133)
        Me.ButtonItem9.SubItemsExpandWidth = 24
        Me.ButtonItem9.Text = StringResolver.GetString(-780220847)
        '
        'DenaryButton
        '
        Me.DenaryButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.DenaryButton.Icon = CType(resources.GetObject(StringResolver.GetString(-780220820)), System.Drawing.Icon)
        Me.DenaryButton.Name = StringResolver.GetString(-780220924)
        Me.DenaryButton.SubItemsExpandWidth = 24
        Me.DenaryButton.Text = StringResolver.GetString(-780220909)
        '
        'BackupProperty
        '
        Me.BackupProperty.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BackupProperty.Image = CType(resources.GetObject(StringResolver.GetString(-780220881)), System.Drawing.Image)
        Me.BackupProperty.Name = StringResolver.GetString(-780220478)
        Me.BackupProperty.SubItemsExpandWidth = 24
        Me.BackupProperty.Text = StringResolver.GetString(-780220449)
        '
        'ExportButton
        '
        Me.ExportButton.BeginGroup = True
        Me.ExportButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ExportButton.Image = CType(resources.GetObject(StringResolver.GetString(-780220439)), System.Drawing.Image)
        Me.ExportButton.Name = StringResolver.GetString(-780210506)
        Me.ExportButton.SubItemsExpandWidth = 24
        Me.ExportButton.Text = StringResolver.GetString(-780210563)
        '
        'PropertyAdmin
        '
        Me.PropertyAdmin.BeginGroup = True
        Me.PropertyAdmin.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.PropertyAdmin.Image = CType(resources.GetObject(StringResolver.GetString(-780220530)), System.Drawing.Image)
        Me.PropertyAdmin.Name = StringResolver.GetString(-780220508)
        Me.PropertyAdmin.SubItemsExpandWidth = 24
        Me.PropertyAdmin.Text = StringResolver.GetString(-780220496)
        Me.PropertyAdmin.Visible = False
        '
        'ItemContainer5
        '
        Me.ItemContainer5.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ItemContainer5.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer5.MinimumSize = New System.Drawing.Size(180, 0)
        Me.ItemContainer5.Name = StringResolver.GetString(-780220595)
        Me.ItemContainer5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ActivateButton})
        '
        'ActivateButton
        '
        Me.ActivateButton.BeginGroup = True
        Me.ActivateButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ActivateButton.Image = CType(resources.GetObject(StringResolver.GetString(-780220570)), System.Drawing.Image)
        Me.ActivateButton.Name = StringResolver.GetString(-780220547)
        Me.ActivateButton.SubItemsExpandWidth = 24
        Me.ActivateButton.Text = StringResolver.GetString(-780211707)
        '
        'ItemContainer6
        '
        Me.ItemContainer6.BackgroundStyle.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(239, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(240, Byte), Integer)), 0.4!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(234, Byte), Integer)), 0.4!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(245, Byte), Integer)), 1.0!)})
        Me.ItemContainer6.BackgroundStyle.BackColorGradientAngle = 90
        Me.ItemContainer6.HorizontalItemAlignment = DevComponents.DotNetBar.eHorizontalItemsAlignment.Right
        Me.ItemContainer6.MinimumSize = New System.Drawing.Size(0, 0)
        Me.ItemContainer6.Name = StringResolver.GetString(-780220650)
        Me.ItemContainer6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.PropertyButton, Me.ButtonItem15})
        '
        'PropertyButton
        '
        Me.PropertyButton.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.PropertyButton.Image = CType(resources.GetObject(StringResolver.GetString(-780220637)), System.Drawing.Image)
        Me.PropertyButton.Name = StringResolver.GetString(-780221242)
        Me.PropertyButton.SubItemsExpandWidth = 24
        Me.PropertyButton.Text = StringResolver.GetString(-780221229)
        '
        'ButtonItem15
        '
        Me.ButtonItem15.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem15.Image = CType(resources.GetObject(StringResolver.GetString(-780221215)), System.Drawing.Image)
        Me.ButtonItem15.Name = StringResolver.GetString(-780221306)
        Me.ButtonItem15.SubItemsExpandWidth = 24
        Me.ButtonItem15.Text = StringResolver.GetString(-780221291)
        '
        'RibbonTabItemGroup1
        '
        Me.RibbonTabItemGroup1.Color = DevComponents.DotNetBar.eRibbonTabGroupColor.Magenta
        Me.RibbonTabItemGroup1.GroupTitle = StringResolver.GetString(-780221287)
        Me.RibbonTabItemGroup1.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.RibbonTabItemGroup1.Style.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RibbonTabItemGroup1.Style.BackColorGradientAngle = 90
        Me.RibbonTabItemGroup1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup1.Style.BorderBottomWidth = 1
        Me.RibbonTabItemGroup1.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.RibbonTabItemGroup1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup1.Style.BorderLeftWidth = 1
        Me.RibbonTabItemGroup1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup1.Style.BorderRightWidth = 1
        Me.RibbonTabItemGroup1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup1.Style.BorderTopWidth = 1
        Me.RibbonTabItemGroup1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonTabItemGroup1.Style.TextColor = System.Drawing.Color.Black
        Me.RibbonTabItemGroup1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        'TabItem1
        '
        Me.TabItem1.Name = StringResolver.GetString(-780221271)
        Me.TabItem1.Text = StringResolver.GetString(-780221271)
        '
        'SecondaryTab
        '
        Me.SecondaryTab.Name = StringResolver.GetString(-780221256)
        Me.SecondaryTab.Text = StringResolver.GetString(-780221256)
        '
        'HelpTooltip
        '
        Me.HelpTooltip.DefaultFont = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.25!)
        Me.HelpTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray)
        Me.HelpTooltip.MinimumTooltipSize = New System.Drawing.Size(150, 50)
        '
        'ToolsTab
        '
        Me.ToolsTab.Name = StringResolver.GetString(-780221365)
        Me.ToolsTab.Text = StringResolver.GetString(-780221365)
        '
        'MainBar
        '
        Me.MainBar.AccessibleDescription = StringResolver.GetString(-780221350)
        Me.MainBar.AccessibleName = StringResolver.GetString(-780221327)
        Me.MainBar.AccessibleRole = System.Windows.Forms.AccessibleRole.StatusBar
        Me.MainBar.AlwaysDisplayDockTab = True
        Me.MainBar.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.MainBar.CanDockLeft = False
        Me.MainBar.CanDockRight = False
        Me.MainBar.CanDockTab = False
        Me.MainBar.CanDockTop = False
        Me.MainBar.CanReorderTabs = False
        Me.MainBar.CanUndock = False
        Me.MainBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainBar.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.ResizeHandle
        Me.MainBar.Location = New System.Drawing.Point(2, 722)
        Me.MainBar.Name = StringResolver.GetString(-780221427)
        Me.MainBar.Size = New System.Drawing.Size(1100, 25)
        Me.MainBar.Stretch = True
        Me.MainBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.MainBar.TabIndex = 148
        Me.MainBar.TabStop = False
        Me.MainBar.Text = StringResolver.GetString(-780221427)
        '
        'ExpandablePanelHost
        '
        Me.ExpandablePanelHost.AutoScroll = True
        Me.ExpandablePanelHost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ExpandablePanelHost.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanelHost.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ExpandablePanelHost.Controls.Add(Me.MoveInTask)
        Me.ExpandablePanelHost.Controls.Add(Me.FirstTaskBox)
        Me.ExpandablePanelHost.Controls.Add(Me.SecondTaskBox)
        Me.ExpandablePanelHost.Controls.Add(Me.ThirdTaskBox)
        Me.ExpandablePanelHost.Dock = System.Windows.Forms.DockStyle.Left
        Me.ExpandablePanelHost.ExpandButtonVisible = False
        Me.ExpandablePanelHost.Location = New System.Drawing.Point(2, 156)
        Me.ExpandablePanelHost.Name = StringResolver.GetString(-780221424)
        Me.ExpandablePanelHost.Padding = New System.Windows.Forms.Padding(10)
        Me.ExpandablePanelHost.Size = New System.Drawing.Size(242, 566)
        Me.ExpandablePanelHost.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanelHost.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.ExpandablePanelHost.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.ExpandablePanelHost.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanelHost.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanelHost.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanelHost.Style.GradientAngle = 90
        Me.ExpandablePanelHost.TabIndex = 149
        Me.ExpandablePanelHost.TitleHeight = 33
        Me.ExpandablePanelHost.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanelHost.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanelHost.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanelHost.TitleStyle.BackgroundImage = CType(resources.GetObject(StringResolver.GetString(-780221397)), System.Drawing.Image)
        Me.ExpandablePanelHost.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.BottomLeft
        Me.ExpandablePanelHost.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanelHost.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanelHost.TitleStyle.CornerDiameter = 2
        Me.ExpandablePanelHost.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.ExpandablePanelHost.TitleStyle.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpandablePanelHost.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanelHost.TitleStyle.GradientAngle = 90
        Me.ExpandablePanelHost.TitleText = StringResolver.GetString(-780220967)
        '
        'MoveInTask
        '
        Me.MoveInTask.BackColor = System.Drawing.Color.Transparent
        Me.MoveInTask.Controls.Add(Me.ConfirmButton)
        Me.MoveInTask.Controls.Add(Me.FirstListBox)
        Me.MoveInTask.Controls.Add(Me.SecondListBox)
        Me.MoveInTask.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveInTask.HeaderText = StringResolver.GetString(-780220952)
        Me.MoveInTask.Icon = CType(resources.GetObject(StringResolver.GetString(-780221049)), System.Drawing.Icon)
        Me.MoveInTask.Location = New System.Drawing.Point(10, 720)
        Me.MoveInTask.Name = StringResolver.GetString(-780221039)
        Me.MoveInTask.Padding = New System.Windows.Forms.Padding(4, 44, 4, 4)
        Me.MoveInTask.Size = New System.Drawing.Size(205, 218)
        Me.MoveInTask.TabIndex = 152
        Me.MoveInTask.ThemeFormat.BodyColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.MoveInTask.ThemeFormat.BodyFont = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.0!)
        Me.MoveInTask.ThemeFormat.BodyTextColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.MoveInTask.ThemeFormat.BorderColor = System.Drawing.Color.White
        Me.MoveInTask.ThemeFormat.ChevronDown = CType(resources.GetObject(StringResolver.GetString(-780213294)), System.Drawing.Bitmap)
        Me.MoveInTask.ThemeFormat.ChevronDownHighlight = CType(resources.GetObject(StringResolver.GetString(-780213271)), System.Drawing.Bitmap)
        Me.MoveInTask.ThemeFormat.ChevronUp = CType(resources.GetObject(StringResolver.GetString(-780213355)), System.Drawing.Bitmap)
        Me.MoveInTask.ThemeFormat.ChevronUpHighlight = CType(resources.GetObject(StringResolver.GetString(-780213334)), System.Drawing.Bitmap)
        Me.MoveInTask.ThemeFormat.HeaderFont = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.0!, System.Drawing.FontStyle.Bold)
        Me.MoveInTask.ThemeFormat.HeaderTextColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.MoveInTask.ThemeFormat.HeaderTextHighlightColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MoveInTask.ThemeFormat.LeftHeaderColor = System.Drawing.Color.White
        Me.MoveInTask.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer))
        '
        'FirstListBox
        '
        Me.FirstListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FirstListBox.ItemHeight = 14
        Me.FirstListBox.Location = New System.Drawing.Point(7, 47)
        Me.FirstListBox.Name = StringResolver.GetString(-780221010)
        Me.FirstListBox.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.FirstListBox.Size = New System.Drawing.Size(56, 14)
        Me.FirstListBox.TabIndex = 3
        Me.FirstListBox.Visible = False
        '
        'FirstTaskBox
        '
        Me.FirstTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.FirstTaskBox.Controls.Add(Me.ThirdListBox)
        Me.FirstTaskBox.Controls.Add(Me.FourthListBox)
        Me.FirstTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FirstTaskBox.HeaderText = StringResolver.GetString(-780208563)
        Me.FirstTaskBox.Icon = CType(resources.GetObject(StringResolver.GetString(-780221007)), System.Drawing.Icon)
        Me.FirstTaskBox.Location = New System.Drawing.Point(10, 502)
        Me.FirstTaskBox.Name = StringResolver.GetString(-780221099)
        Me.FirstTaskBox.Padding = New System.Windows.Forms.Padding(5, 54, 5, 4)
        Me.FirstTaskBox.Size = New System.Drawing.Size(205, 218)
        Me.FirstTaskBox.TabIndex = 151
        Me.FirstTaskBox.ThemeFormat.BodyColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FirstTaskBox.ThemeFormat.BodyFont = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.0!)
        Me.FirstTaskBox.ThemeFormat.BodyTextColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.FirstTaskBox.ThemeFormat.BorderColor = System.Drawing.Color.White
        Me.FirstTaskBox.ThemeFormat.ChevronDown = CType(resources.GetObject(StringResolver.GetString(-780221076)), System.Drawing.Bitmap)
        Me.FirstTaskBox.ThemeFormat.ChevronDownHighlight = CType(resources.GetObject(StringResolver.GetString(-780221184)), System.Drawing.Bitmap)
        Me.FirstTaskBox.ThemeFormat.ChevronUp = CType(resources.GetObject(StringResolver.GetString(-780221139)), System.Drawing.Bitmap)
        Me.FirstTaskBox.ThemeFormat.ChevronUpHighlight = CType(resources.GetObject(StringResolver.GetString(-780215613)), System.Drawing.Bitmap)
        Me.FirstTaskBox.ThemeFormat.HeaderFont = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.0!, System.Drawing.FontStyle.Bold)
        Me.FirstTaskBox.ThemeFormat.HeaderTextColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.FirstTaskBox.ThemeFormat.HeaderTextHighlightColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FirstTaskBox.ThemeFormat.LeftHeaderColor = System.Drawing.Color.White
        Me.FirstTaskBox.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer))
        '
        'ThirdListBox
        '
        Me.ThirdListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ThirdListBox.ItemHeight = 14
        Me.ThirdListBox.Location = New System.Drawing.Point(10, 47)
        Me.ThirdListBox.Name = StringResolver.GetString(-780215570)
        Me.ThirdListBox.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ThirdListBox.Size = New System.Drawing.Size(56, 14)
        Me.ThirdListBox.TabIndex = 3
        Me.ThirdListBox.Visible = False
        '
        'SecondTaskBox
        '
        Me.SecondTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.SecondTaskBox.Controls.Add(Me.SecondConfirmButton)
        Me.SecondTaskBox.Controls.Add(Me.FifthListBox)
        Me.SecondTaskBox.Controls.Add(Me.SixthListBox)
        Me.SecondTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.SecondTaskBox.HeaderText = StringResolver.GetString(-780215567)
        Me.SecondTaskBox.Icon = CType(resources.GetObject(StringResolver.GetString(-780215680)), System.Drawing.Icon)
        Me.SecondTaskBox.Location = New System.Drawing.Point(10, 284)
        Me.SecondTaskBox.Name = StringResolver.GetString(-780215653)
        Me.SecondTaskBox.Padding = New System.Windows.Forms.Padding(5, 54, 5, 4)
        Me.SecondTaskBox.Size = New System.Drawing.Size(205, 218)
        Me.SecondTaskBox.TabIndex = 150
        Me.SecondTaskBox.ThemeFormat.BodyColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SecondTaskBox.ThemeFormat.BodyFont = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.0!)
        Me.SecondTaskBox.ThemeFormat.BodyTextColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.SecondTaskBox.ThemeFormat.BorderColor = System.Drawing.Color.White
        Me.SecondTaskBox.ThemeFormat.ChevronDown = CType(resources.GetObject(StringResolver.GetString(-780215639)), System.Drawing.Bitmap)
        Me.SecondTaskBox.ThemeFormat.ChevronDownHighlight = CType(resources.GetObject(StringResolver.GetString(-780215731)), System.Drawing.Bitmap)
        Me.SecondTaskBox.ThemeFormat.ChevronUp = CType(resources.GetObject(StringResolver.GetString(-780215690)), System.Drawing.Bitmap)
        Me.SecondTaskBox.ThemeFormat.ChevronUpHighlight = CType(resources.GetObject(StringResolver.GetString(-780215796)), System.Drawing.Bitmap)
        Me.SecondTaskBox.ThemeFormat.HeaderFont = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.0!, System.Drawing.FontStyle.Bold)
        Me.SecondTaskBox.ThemeFormat.HeaderTextColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.SecondTaskBox.ThemeFormat.HeaderTextHighlightColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SecondTaskBox.ThemeFormat.LeftHeaderColor = System.Drawing.Color.White
        Me.SecondTaskBox.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer))
        '
        'SixthListBox
        '
        Me.SixthListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SixthListBox.ItemHeight = 14
        Me.SixthListBox.Location = New System.Drawing.Point(10, 46)
        Me.SixthListBox.Name = StringResolver.GetString(-780212675)
        Me.SixthListBox.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.SixthListBox.Size = New System.Drawing.Size(56, 14)
        Me.SixthListBox.TabIndex = 6
        Me.SixthListBox.Visible = False
        '
        'ThirdTaskBox
        '
        Me.ThirdTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.ThirdTaskBox.Controls.Add(Me.DateLink3)
        Me.ThirdTaskBox.Controls.Add(Me.DateLink2)
        Me.ThirdTaskBox.Controls.Add(Me.DateLink1)
        Me.ThirdTaskBox.Controls.Add(Me.VisitSite)
        Me.ThirdTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.ThirdTaskBox.HeaderText = ""
        Me.ThirdTaskBox.Location = New System.Drawing.Point(10, 43)
        Me.ThirdTaskBox.Name = StringResolver.GetString(-780213306)
        Me.ThirdTaskBox.Padding = New System.Windows.Forms.Padding(5, 54, 5, 4)
        Me.ThirdTaskBox.Size = New System.Drawing.Size(205, 241)
        Me.ThirdTaskBox.TabIndex = 148
        Me.ThirdTaskBox.Theme = SteepValley.Windows.Forms.ThemedControls.ThemeStyle.Olive
        Me.ThirdTaskBox.ThemeFormat.BodyColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.ThirdTaskBox.ThemeFormat.BodyFont = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.0!)
        Me.ThirdTaskBox.ThemeFormat.BodyTextColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.ThirdTaskBox.ThemeFormat.BorderColor = System.Drawing.Color.White
        Me.ThirdTaskBox.ThemeFormat.ChevronDown = CType(resources.GetObject(StringResolver.GetString(-780215765)), System.Drawing.Bitmap)
        Me.ThirdTaskBox.ThemeFormat.ChevronDownHighlight = CType(resources.GetObject(StringResolver.GetString(-780215345)), System.Drawing.Bitmap)
        Me.ThirdTaskBox.ThemeFormat.ChevronUp = CType(resources.GetObject(StringResolver.GetString(-780215320)), System.Drawing.Bitmap)
        Me.ThirdTaskBox.ThemeFormat.ChevronUpHighlight = CType(resources.GetObject(StringResolver.GetString(-780215410)), System.Drawing.Bitmap)
        Me.ThirdTaskBox.ThemeFormat.HeaderFont = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.0!, System.Drawing.FontStyle.Bold)
        Me.ThirdTaskBox.ThemeFormat.HeaderTextColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.ThirdTaskBox.ThemeFormat.HeaderTextHighlightColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ThirdTaskBox.ThemeFormat.LeftHeaderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.ThirdTaskBox.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(187, Byte), Integer))
        '
        'DateLink3
        '
        Me.DateLink3.AutoEllipsis = True
        Me.DateLink3.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLink3.ForeColor = System.Drawing.Color.Maroon
        Me.DateLink3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.DateLink3.LinkColor = System.Drawing.Color.Maroon
        Me.DateLink3.Location = New System.Drawing.Point(10, 201)
        Me.DateLink3.Name = StringResolver.GetString(-780215379)
        Me.DateLink3.Size = New System.Drawing.Size(188, 30)
        Me.DateLink3.TabIndex = 3
        Me.DateLink3.TabStop = True
        Me.DateLink3.Text = StringResolver.GetString(-780215363)
        Me.DateLink3.Visible = False
        Me.DateLink3.VisitedLinkColor = System.Drawing.Color.Maroon
        '
        'DateLink2
        '
        Me.DateLink2.AutoEllipsis = True
        Me.DateLink2.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLink2.ForeColor = System.Drawing.Color.Maroon
        Me.DateLink2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.DateLink2.LinkColor = System.Drawing.Color.Maroon
        Me.DateLink2.Location = New System.Drawing.Point(9, 161)
        Me.DateLink2.Name = StringResolver.GetString(-780215478)
        Me.DateLink2.Size = New System.Drawing.Size(188, 30)
        Me.DateLink2.TabIndex = 2
        Me.DateLink2.TabStop = True
        Me.DateLink2.Text = StringResolver.GetString(-780215363)
        Me.DateLink2.Visible = False
        Me.DateLink2.VisitedLinkColor = System.Drawing.Color.Maroon
        '
        'DateLink1
        '
        Me.DateLink1.AutoEllipsis = True
        Me.DateLink1.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLink1.ForeColor = System.Drawing.Color.Maroon
        Me.DateLink1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.DateLink1.LinkColor = System.Drawing.Color.Maroon
        Me.DateLink1.Location = New System.Drawing.Point(9, 118)
        Me.DateLink1.Name = StringResolver.GetString(-780215462)
        Me.DateLink1.Size = New System.Drawing.Size(188, 30)
        Me.DateLink1.TabIndex = 1
        Me.DateLink1.TabStop = True
        Me.DateLink1.Text = StringResolver.GetString(-780215363)
        Me.DateLink1.Visible = False
        Me.DateLink1.VisitedLinkColor = System.Drawing.Color.Maroon
        '
        'VisitSite
        '
        Me.VisitSite.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VisitSite.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.VisitSite.LinkColor = System.Drawing.Color.Black
        Me.VisitSite.Location = New System.Drawing.Point(9, 54)
        Me.VisitSite.Name = StringResolver.GetString(-780215446)
        Me.VisitSite.Size = New System.Drawing.Size(188, 51)
        Me.VisitSite.TabIndex = 0
        Me.VisitSite.TabStop = True
        Me.VisitSite.Text = StringResolver.GetString(-780215430)
        Me.VisitSite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.VisitSite.VisitedLinkColor = System.Drawing.Color.Black
        '
        'MainExpandableSplitter
        '
        Me.MainExpandableSplitter.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.MainExpandableSplitter.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.MainExpandableSplitter.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.MainExpandableSplitter.ExpandableControl = Me.ExpandablePanelHost
        Me.MainExpandableSplitter.ExpandActionDoubleClick = True
        Me.MainExpandableSplitter.ExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.MainExpandableSplitter.ExpandFillColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.MainExpandableSplitter.ExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MainExpandableSplitter.ExpandLineColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.MainExpandableSplitter.GripDarkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MainExpandableSplitter.GripDarkColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.MainExpandableSplitter.GripLightColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainExpandableSplitter.GripLightColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.MainExpandableSplitter.HotBackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.MainExpandableSplitter.HotBackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.MainExpandableSplitter.HotBackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.MainExpandableSplitter.HotBackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.MainExpandableSplitter.HotExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.MainExpandableSplitter.HotExpandFillColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.MainExpandableSplitter.HotExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MainExpandableSplitter.HotExpandLineColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.MainExpandableSplitter.HotGripDarkColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.MainExpandableSplitter.HotGripDarkColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.MainExpandableSplitter.HotGripLightColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainExpandableSplitter.HotGripLightColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.MainExpandableSplitter.Location = New System.Drawing.Point(244, 156)
        Me.MainExpandableSplitter.Name = StringResolver.GetString(-780216092)
        Me.MainExpandableSplitter.Size = New System.Drawing.Size(6, 566)
        Me.MainExpandableSplitter.Style = DevComponents.DotNetBar.eSplitterStyle.Office2007
        Me.MainExpandableSplitter.TabIndex = 150
        Me.MainExpandableSplitter.TabStop = False
        '
        'NoteRichTextBox
        '
        Me.NoteRichTextBox.Location = New System.Drawing.Point(457, 156)
        Me.NoteRichTextBox.Name = StringResolver.GetString(-780216070)
        Me.NoteRichTextBox.Size = New System.Drawing.Size(43, 36)
        Me.NoteRichTextBox.TabIndex = 151
        Me.NoteRichTextBox.Text = ""
        Me.NoteRichTextBox.Visible = False
        '
        'ExtraButton
        '
        Me.ExtraButton.Location = New System.Drawing.Point(9, 59)
        Me.ExtraButton.Name = StringResolver.GetString(-780213432)
        Me.ExtraButton.Size = New System.Drawing.Size(90, 25)
        Me.ExtraButton.TabIndex = 0
        Me.ExtraButton.Text = StringResolver.GetString(-780213432)
        Me.ExtraButton.UseVisualStyleBackColor = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject(StringResolver.GetString(-780216169)), System.Drawing.Icon)
        Me.NotifyIcon1.Text = StringResolver.GetString(-780216146)
        Me.NotifyIcon1.Visible = True
        '
        'Startup
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1104, 749)
        Me.Controls.Add(Me.NoteRichTextBox)
        Me.Controls.Add(Me.MainExpandableSplitter)
        Me.Controls.Add(Me.ExpandablePanelHost)
        Me.Controls.Add(Me.MainBar)
        Me.Controls.Add(Me.RibbonControl2)
        Me.Controls.Add(Me.BarLeftDockSite)
        Me.Controls.Add(Me.BarRightDockSite)
        Me.Controls.Add(Me.BarTopDockSite)
        Me.Controls.Add(Me.BarBottomDockSite)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject(StringResolver.GetString(-780211974)), System.Drawing.Icon)
        Me.Name = StringResolver.GetString(-780216256)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.RibbonControl2.ResumeLayout(False)
        Me.RibbonControl2.PerformLayout()
        Me.RibbonPanel4.ResumeLayout(False)
        Me.RibbonPanel5.ResumeLayout(False)
        Me.RibbonPanel7.ResumeLayout(False)
        Me.RibbonBar6.ResumeLayout(False)
        Me.RibbonBar6.PerformLayout()
        Me.MainRibbonPanel.ResumeLayout(False)
        CType(Me.MainBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanelHost.ResumeLayout(False)
        Me.MoveInTask.ResumeLayout(False)
        Me.FirstTaskBox.ResumeLayout(False)
        Me.SecondTaskBox.ResumeLayout(False)
        Me.ThirdTaskBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
