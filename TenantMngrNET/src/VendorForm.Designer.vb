Partial Class VendorForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Hints As System.Windows.Forms.ToolTip
    Public WithEvents AccountCategory As System.Windows.Forms.ComboBox
    Public WithEvents Description As System.Windows.Forms.TextBox
    Public WithEvents City As System.Windows.Forms.TextBox
    Public WithEvents Addr2 As System.Windows.Forms.TextBox
    Public WithEvents VendorName As System.Windows.Forms.TextBox
    Public WithEvents Address1 As System.Windows.Forms.TextBox
    Public WithEvents VendorCode As System.Windows.Forms.TextBox
    Public Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Public WithEvents SaveButton As System.Windows.Forms.Button
    Public WithEvents CaptionLabel13 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel12 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel11 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel10 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel9 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel8 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel7 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel6 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel5 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel4 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel3 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel1 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel2 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel0 As System.Windows.Forms.Label
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents GeneralTabPage As System.Windows.Forms.TabPage
    Friend WithEvents DetailTabPage As System.Windows.Forms.TabPage
    Friend WithEvents TitleGradientLabel As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents GeneralPanel As System.Windows.Forms.Panel
    Friend WithEvents DetailPanel As System.Windows.Forms.Panel
    Friend WithEvents EmpStateBox As System.Windows.Forms.ComboBox
    Public WithEvents VendorZipBox As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents WorkPhoneBox As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents FenBox As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents BalloonTip As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents DiscPayBox As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents DiscDateBox As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents PercentOffBox As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents TopPanel As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VendorForm))
        Me.Hints = New System.Windows.Forms.ToolTip(Me.components)
        Me.AccountCategory = New System.Windows.Forms.ComboBox()
        Me.Description = New System.Windows.Forms.TextBox()
        Me.City = New System.Windows.Forms.TextBox()
        Me.Addr2 = New System.Windows.Forms.TextBox()
        Me.VendorName = New System.Windows.Forms.TextBox()
        Me.Address1 = New System.Windows.Forms.TextBox()
        Me.VendorCode = New System.Windows.Forms.TextBox()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CaptionLabel13 = New System.Windows.Forms.Label()
        Me.CaptionLabel12 = New System.Windows.Forms.Label()
        Me.CaptionLabel11 = New System.Windows.Forms.Label()
        Me.CaptionLabel10 = New System.Windows.Forms.Label()
        Me.CaptionLabel9 = New System.Windows.Forms.Label()
        Me.CaptionLabel8 = New System.Windows.Forms.Label()
        Me.CaptionLabel7 = New System.Windows.Forms.Label()
        Me.CaptionLabel6 = New System.Windows.Forms.Label()
        Me.CaptionLabel5 = New System.Windows.Forms.Label()
        Me.CaptionLabel4 = New System.Windows.Forms.Label()
        Me.CaptionLabel3 = New System.Windows.Forms.Label()
        Me.CaptionLabel1 = New System.Windows.Forms.Label()
        Me.CaptionLabel2 = New System.Windows.Forms.Label()
        Me.CaptionLabel0 = New System.Windows.Forms.Label()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.GeneralTabPage = New System.Windows.Forms.TabPage()
        Me.GeneralPanel = New System.Windows.Forms.Panel()
        Me.FenBox = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.WorkPhoneBox = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.VendorZipBox = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.EmpStateBox = New System.Windows.Forms.ComboBox()
        Me.DetailTabPage = New System.Windows.Forms.TabPage()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.DiscPayBox = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.DiscDateBox = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.PercentOffBox = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.TitleGradientLabel = New DordeTia.Components.AppearanceClass.GradientLabel()
        Me.BalloonTip = New DevComponents.DotNetBar.BalloonTip()
        Me.TopPanel.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.GeneralPanel.SuspendLayout()
        Me.DetailTabPage.SuspendLayout()
        Me.DetailPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'AccountCategory
        '
        Me.AccountCategory.BackColor = System.Drawing.SystemColors.Window
        Me.AccountCategory.Cursor = System.Windows.Forms.Cursors.Default
        Me.AccountCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountCategory.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountCategory.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AccountCategory.Location = New System.Drawing.Point(166, 88)
        Me.AccountCategory.Name = StringResolver.GetString(-780264967)
        Me.AccountCategory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AccountCategory.Size = New System.Drawing.Size(196, 22)
        Me.AccountCategory.TabIndex = 26
        '
        'Description
        '
        Me.Description.AcceptsReturn = True
        Me.Description.BackColor = System.Drawing.SystemColors.Window
        Me.Description.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Description.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Description.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Description.Location = New System.Drawing.Point(130, 252)
        Me.Description.MaxLength = 40
        Me.Description.Multiline = True
        Me.Description.Name = StringResolver.GetString(-780211046)
        Me.Description.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Description.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Description.Size = New System.Drawing.Size(337, 88)
        Me.Description.TabIndex = 12
        '
        'City
        '
        Me.City.AcceptsReturn = True
        Me.City.BackColor = System.Drawing.SystemColors.Window
        Me.City.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.City.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.City.ForeColor = System.Drawing.SystemColors.WindowText
        Me.City.Location = New System.Drawing.Point(130, 120)
        Me.City.MaxLength = 20
        Me.City.Name = StringResolver.GetString(-780206994)
        Me.City.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.City.Size = New System.Drawing.Size(121, 20)
        Me.City.TabIndex = 7
        '
        'Addr2
        '
        Me.Addr2.AcceptsReturn = True
        Me.Addr2.BackColor = System.Drawing.SystemColors.Window
        Me.Addr2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Addr2.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Addr2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Addr2.Location = New System.Drawing.Point(130, 94)
        Me.Addr2.MaxLength = 35
        Me.Addr2.Name = StringResolver.GetString(-780265066)
        Me.Addr2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Addr2.Size = New System.Drawing.Size(197, 20)
        Me.Addr2.TabIndex = 6
        '
        'VendorName
        '
        Me.VendorName.AcceptsReturn = True
        Me.VendorName.BackColor = System.Drawing.SystemColors.Window
        Me.VendorName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VendorName.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VendorName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VendorName.Location = New System.Drawing.Point(130, 42)
        Me.VendorName.MaxLength = 30
        Me.VendorName.Name = StringResolver.GetString(-780265062)
        Me.VendorName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VendorName.Size = New System.Drawing.Size(196, 20)
        Me.VendorName.TabIndex = 5
        '
        'Address1
        '
        Me.Address1.AcceptsReturn = True
        Me.Address1.BackColor = System.Drawing.SystemColors.Window
        Me.Address1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Address1.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Address1.Location = New System.Drawing.Point(129, 68)
        Me.Address1.MaxLength = 35
        Me.Address1.Name = StringResolver.GetString(-780265045)
        Me.Address1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Address1.Size = New System.Drawing.Size(197, 20)
        Me.Address1.TabIndex = 4
        '
        'VendorCode
        '
        Me.VendorCode.AcceptsReturn = True
        Me.VendorCode.BackColor = System.Drawing.SystemColors.Window
        Me.VendorCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VendorCode.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VendorCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VendorCode.Location = New System.Drawing.Point(130, 10)
        Me.VendorCode.MaxLength = 10
        Me.VendorCode.Name = StringResolver.GetString(-780265025)
        Me.VendorCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VendorCode.Size = New System.Drawing.Size(124, 20)
        Me.VendorCode.TabIndex = 3
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelButton.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelButton.Location = New System.Drawing.Point(450, 461)
        Me.CancelButton.Name = StringResolver.GetString(-780225028)
        Me.CancelButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelButton.Size = New System.Drawing.Size(101, 25)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = StringResolver.GetString(-780208114)
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.SystemColors.Control
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SaveButton.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SaveButton.Location = New System.Drawing.Point(343, 461)
        Me.SaveButton.Name = StringResolver.GetString(-780265140)
        Me.SaveButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SaveButton.Size = New System.Drawing.Size(101, 25)
        Me.SaveButton.TabIndex = 0
        Me.SaveButton.Text = StringResolver.GetString(-780212358)
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CaptionLabel13
        '
        Me.CaptionLabel13.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel13.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel13.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel13.Location = New System.Drawing.Point(12, 88)
        Me.CaptionLabel13.Name = StringResolver.GetString(-780236028)
        Me.CaptionLabel13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel13.Size = New System.Drawing.Size(103, 17)
        Me.CaptionLabel13.TabIndex = 30
        Me.CaptionLabel13.Text = StringResolver.GetString(-780265122)
        '
        'CaptionLabel12
        '
        Me.CaptionLabel12.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel12.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel12.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel12.Location = New System.Drawing.Point(12, 62)
        Me.CaptionLabel12.Name = StringResolver.GetString(-780235913)
        Me.CaptionLabel12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel12.Size = New System.Drawing.Size(148, 17)
        Me.CaptionLabel12.TabIndex = 29
        Me.CaptionLabel12.Text = StringResolver.GetString(-780265098)
        '
        'CaptionLabel11
        '
        Me.CaptionLabel11.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel11.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel11.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel11.Location = New System.Drawing.Point(12, 36)
        Me.CaptionLabel11.Name = StringResolver.GetString(-780236730)
        Me.CaptionLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel11.Size = New System.Drawing.Size(148, 17)
        Me.CaptionLabel11.TabIndex = 28
        Me.CaptionLabel11.Text = StringResolver.GetString(-780265208)
        '
        'CaptionLabel10
        '
        Me.CaptionLabel10.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel10.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel10.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel10.Location = New System.Drawing.Point(12, 10)
        Me.CaptionLabel10.Name = StringResolver.GetString(-780236606)
        Me.CaptionLabel10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel10.Size = New System.Drawing.Size(148, 17)
        Me.CaptionLabel10.TabIndex = 27
        Me.CaptionLabel10.Text = StringResolver.GetString(-780265173)
        '
        'CaptionLabel9
        '
        Me.CaptionLabel9.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel9.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel9.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel9.Location = New System.Drawing.Point(10, 252)
        Me.CaptionLabel9.Name = StringResolver.GetString(-780235998)
        Me.CaptionLabel9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel9.Size = New System.Drawing.Size(105, 17)
        Me.CaptionLabel9.TabIndex = 22
        Me.CaptionLabel9.Text = StringResolver.GetString(-780253938)
        '
        'CaptionLabel8
        '
        Me.CaptionLabel8.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel8.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel8.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel8.Location = New System.Drawing.Point(10, 226)
        Me.CaptionLabel8.Name = StringResolver.GetString(-780236589)
        Me.CaptionLabel8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel8.Size = New System.Drawing.Size(94, 17)
        Me.CaptionLabel8.TabIndex = 21
        Me.CaptionLabel8.Text = StringResolver.GetString(-780263731)
        '
        'CaptionLabel7
        '
        Me.CaptionLabel7.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel7.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel7.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel7.Location = New System.Drawing.Point(10, 200)
        Me.CaptionLabel7.Name = StringResolver.GetString(-780235982)
        Me.CaptionLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel7.Size = New System.Drawing.Size(94, 17)
        Me.CaptionLabel7.TabIndex = 20
        Me.CaptionLabel7.Text = StringResolver.GetString(-780263705)
        '
        'CaptionLabel6
        '
        Me.CaptionLabel6.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel6.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel6.Location = New System.Drawing.Point(10, 174)
        Me.CaptionLabel6.Name = StringResolver.GetString(-780236695)
        Me.CaptionLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel6.Size = New System.Drawing.Size(94, 17)
        Me.CaptionLabel6.TabIndex = 19
        Me.CaptionLabel6.Text = StringResolver.GetString(-780263691)
        '
        'CaptionLabel5
        '
        Me.CaptionLabel5.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel5.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel5.Location = New System.Drawing.Point(10, 146)
        Me.CaptionLabel5.Name = StringResolver.GetString(-780236713)
        Me.CaptionLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel5.Size = New System.Drawing.Size(81, 17)
        Me.CaptionLabel5.TabIndex = 18
        Me.CaptionLabel5.Text = StringResolver.GetString(-780207828)
        '
        'CaptionLabel4
        '
        Me.CaptionLabel4.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel4.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel4.Location = New System.Drawing.Point(10, 120)
        Me.CaptionLabel4.Name = StringResolver.GetString(-780236573)
        Me.CaptionLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel4.Size = New System.Drawing.Size(94, 17)
        Me.CaptionLabel4.TabIndex = 17
        Me.CaptionLabel4.Text = StringResolver.GetString(-780206398)
        '
        'CaptionLabel3
        '
        Me.CaptionLabel3.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel3.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel3.Location = New System.Drawing.Point(10, 94)
        Me.CaptionLabel3.Name = StringResolver.GetString(-780236741)
        Me.CaptionLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel3.Size = New System.Drawing.Size(94, 17)
        Me.CaptionLabel3.TabIndex = 16
        Me.CaptionLabel3.Text = StringResolver.GetString(-780206356)
        '
        'CaptionLabel1
        '
        Me.CaptionLabel1.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel1.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel1.Location = New System.Drawing.Point(10, 42)
        Me.CaptionLabel1.Name = StringResolver.GetString(-780269570)
        Me.CaptionLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel1.Size = New System.Drawing.Size(105, 17)
        Me.CaptionLabel1.TabIndex = 15
        Me.CaptionLabel1.Text = StringResolver.GetString(-780263803)
        '
        'CaptionLabel2
        '
        Me.CaptionLabel2.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel2.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel2.Location = New System.Drawing.Point(10, 68)
        Me.CaptionLabel2.Name = StringResolver.GetString(-780269658)
        Me.CaptionLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel2.Size = New System.Drawing.Size(94, 17)
        Me.CaptionLabel2.TabIndex = 14
        Me.CaptionLabel2.Text = StringResolver.GetString(-780206437)
        '
        'CaptionLabel0
        '
        Me.CaptionLabel0.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel0.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel0.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel0.Location = New System.Drawing.Point(10, 10)
        Me.CaptionLabel0.Name = StringResolver.GetString(-780236757)
        Me.CaptionLabel0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel0.Size = New System.Drawing.Size(105, 17)
        Me.CaptionLabel0.TabIndex = 13
        Me.CaptionLabel0.Text = StringResolver.GetString(-780263792)
        '
        'TopPanel
        '
        Me.TopPanel.BackColor = System.Drawing.Color.FromArgb(222, 231, 255)
        Me.TopPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopPanel.Controls.Add(Me.MainTabControl)
        Me.TopPanel.Location = New System.Drawing.Point(12, 33)
        Me.TopPanel.Name = StringResolver.GetString(-780211834)
        Me.TopPanel.Size = New System.Drawing.Size(539, 422)
        Me.TopPanel.TabIndex = 39
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.GeneralTabPage)
        Me.MainTabControl.Controls.Add(Me.DetailTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 7)
        Me.MainTabControl.Name = StringResolver.GetString(-780231293)
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(507, 398)
        Me.MainTabControl.TabIndex = 23
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.BackColor = System.Drawing.Color.FromArgb(222, 231, 255)
        Me.GeneralTabPage.Controls.Add(Me.GeneralPanel)
        Me.GeneralTabPage.Location = New System.Drawing.Point(4, 23)
        Me.GeneralTabPage.Name = StringResolver.GetString(-780231279)
        Me.GeneralTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.GeneralTabPage.Size = New System.Drawing.Size(499, 371)
        Me.GeneralTabPage.TabIndex = 0
        Me.GeneralTabPage.Text = StringResolver.GetString(-780239028)
        Me.GeneralTabPage.UseVisualStyleBackColor = True
        '
        'GeneralPanel
        '
        Me.GeneralPanel.BackColor = System.Drawing.Color.FromArgb(222, 231, 255)
        Me.GeneralPanel.Controls.Add(Me.FenBox)
        Me.GeneralPanel.Controls.Add(Me.WorkPhoneBox)
        Me.GeneralPanel.Controls.Add(Me.VendorZipBox)
        Me.GeneralPanel.Controls.Add(Me.EmpStateBox)
        Me.GeneralPanel.Controls.Add(Me.Description)
        Me.GeneralPanel.Controls.Add(Me.City)
        Me.GeneralPanel.Controls.Add(Me.VendorName)
        Me.GeneralPanel.Controls.Add(Me.CaptionLabel0)
        Me.GeneralPanel.Controls.Add(Me.Address1)
        Me.GeneralPanel.Controls.Add(Me.CaptionLabel2)
        Me.GeneralPanel.Controls.Add(Me.Addr2)
        Me.GeneralPanel.Controls.Add(Me.CaptionLabel1)
        Me.GeneralPanel.Controls.Add(Me.VendorCode)
        Me.GeneralPanel.Controls.Add(Me.CaptionLabel3)
        Me.GeneralPanel.Controls.Add(Me.CaptionLabel9)
        Me.GeneralPanel.Controls.Add(Me.CaptionLabel4)
        Me.GeneralPanel.Controls.Add(Me.CaptionLabel8)
        Me.GeneralPanel.Controls.Add(Me.CaptionLabel5)
        Me.GeneralPanel.Controls.Add(Me.CaptionLabel7)
        Me.GeneralPanel.Controls.Add(Me.CaptionLabel6)
        Me.GeneralPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GeneralPanel.Location = New System.Drawing.Point(3, 3)
        Me.GeneralPanel.Name = StringResolver.GetString(-780206217)
        Me.GeneralPanel.Size = New System.Drawing.Size(493, 365)
        Me.GeneralPanel.TabIndex = 0
        '
        'FenBox
        '
        Me.FenBox.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FenBox.Location = New System.Drawing.Point(130, 226)
        Me.FenBox.MaskFormat = StringResolver.GetString(-780263761)
        Me.FenBox.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.EIN
        Me.FenBox.MaxLength = 9
        Me.FenBox.Name = StringResolver.GetString(-780263748)
        Me.FenBox.Size = New System.Drawing.Size(124, 20)
        Me.FenBox.TabIndex = 162
        Me.FenBox.UseValidation = True
        '
        'WorkPhoneBox
        '
        Me.WorkPhoneBox.Location = New System.Drawing.Point(130, 200)
        Me.WorkPhoneBox.MaskFormat = StringResolver.GetString(-780207784)
        Me.WorkPhoneBox.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Phone
        Me.WorkPhoneBox.MaxLength = 11
        Me.WorkPhoneBox.Name = StringResolver.GetString(-780206983)
        Me.WorkPhoneBox.Size = New System.Drawing.Size(153, 20)
        Me.WorkPhoneBox.TabIndex = 161
        Me.WorkPhoneBox.UseValidation = True
        '
        'VendorZipBox
        '
        Me.VendorZipBox.AcceptsReturn = True
        Me.VendorZipBox.BackColor = System.Drawing.SystemColors.Window
        Me.VendorZipBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VendorZipBox.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VendorZipBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VendorZipBox.Location = New System.Drawing.Point(130, 174)
        Me.VendorZipBox.MaskFormat = StringResolver.GetString(-780207866)
        Me.VendorZipBox.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.ZipCode
        Me.VendorZipBox.MaxLength = 12
        Me.VendorZipBox.Name = StringResolver.GetString(-780263870)
        Me.VendorZipBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VendorZipBox.Size = New System.Drawing.Size(78, 20)
        Me.VendorZipBox.TabIndex = 160
        Me.VendorZipBox.UseValidation = True
        '
        'EmpStateBox
        '
        Me.EmpStateBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EmpStateBox.DropDownWidth = 86
        Me.EmpStateBox.Location = New System.Drawing.Point(130, 146)
        Me.EmpStateBox.Name = StringResolver.GetString(-780246861)
        Me.EmpStateBox.Size = New System.Drawing.Size(86, 22)
        Me.EmpStateBox.TabIndex = 159
        '
        'DetailTabPage
        '
        Me.DetailTabPage.BackColor = System.Drawing.Color.FromArgb(222, 231, 255)
        Me.DetailTabPage.Controls.Add(Me.DetailPanel)
        Me.DetailTabPage.Location = New System.Drawing.Point(4, 23)
        Me.DetailTabPage.Name = StringResolver.GetString(-780231373)
        Me.DetailTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.DetailTabPage.Size = New System.Drawing.Size(499, 371)
        Me.DetailTabPage.TabIndex = 1
        Me.DetailTabPage.Text = StringResolver.GetString(-780263854)
        Me.DetailTabPage.UseVisualStyleBackColor = True
        '
        'DetailPanel
        '
        Me.DetailPanel.BackColor = System.Drawing.Color.FromArgb(222, 231, 255)
        Me.DetailPanel.Controls.Add(Me.DiscPayBox)
        Me.DetailPanel.Controls.Add(Me.DiscDateBox)
        Me.DetailPanel.Controls.Add(Me.PercentOffBox)
        Me.DetailPanel.Controls.Add(Me.CaptionLabel10)
        Me.DetailPanel.Controls.Add(Me.CaptionLabel11)
        Me.DetailPanel.Controls.Add(Me.AccountCategory)
        Me.DetailPanel.Controls.Add(Me.CaptionLabel12)
        Me.DetailPanel.Controls.Add(Me.CaptionLabel13)
        Me.DetailPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailPanel.Location = New System.Drawing.Point(3, 3)
        Me.DetailPanel.Name = StringResolver.GetString(-780206265)
        Me.DetailPanel.Size = New System.Drawing.Size(493, 365)
        Me.DetailPanel.TabIndex = 0
        '
        'DiscPayBox
        '
        Me.DiscPayBox.Location = New System.Drawing.Point(166, 62)
        Me.DiscPayBox.MaskFormat = StringResolver.GetString(-780247137)
        Me.DiscPayBox.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Number
        Me.DiscPayBox.MaxLength = 15
        Me.DiscPayBox.Name = StringResolver.GetString(-780263834)
        Me.DiscPayBox.Size = New System.Drawing.Size(100, 20)
        Me.DiscPayBox.TabIndex = 33
        Me.DiscPayBox.UseValidation = True
        '
        'DiscDateBox
        '
        Me.DiscDateBox.Location = New System.Drawing.Point(166, 36)
        Me.DiscDateBox.MaskFormat = StringResolver.GetString(-780247137)
        Me.DiscDateBox.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Number
        Me.DiscDateBox.MaxLength = 15
        Me.DiscDateBox.Name = StringResolver.GetString(-780263832)
        Me.DiscDateBox.Size = New System.Drawing.Size(100, 20)
        Me.DiscDateBox.TabIndex = 32
        Me.DiscDateBox.UseValidation = True
        '
        'PercentOffBox
        '
        Me.PercentOffBox.Location = New System.Drawing.Point(166, 10)
        Me.PercentOffBox.MaskFormat = StringResolver.GetString(-780256629)
        Me.PercentOffBox.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Percent
        Me.PercentOffBox.MaxLength = 4
        Me.PercentOffBox.Name = StringResolver.GetString(-780263813)
        Me.PercentOffBox.Size = New System.Drawing.Size(100, 20)
        Me.PercentOffBox.TabIndex = 31
        Me.PercentOffBox.UseValidation = True
        '
        'TitleGradientLabel
        '
        Me.TitleGradientLabel.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.TitleGradientLabel.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.TitleGradientLabel.Caption = StringResolver.GetString(-780264701)
        Me.TitleGradientLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleGradientLabel.ForeColor = System.Drawing.Color.Black
        Me.TitleGradientLabel.Location = New System.Drawing.Point(12, 11)
        Me.TitleGradientLabel.Name = StringResolver.GetString(-780206246)
        Me.TitleGradientLabel.Size = New System.Drawing.Size(539, 24)
        Me.TitleGradientLabel.TabIndex = 40
        '
        'VendorForm
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(565, 497)
        Me.Controls.Add(Me.TitleGradientLabel)
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject(StringResolver.GetString(-780211974)), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 19)
        Me.Name = StringResolver.GetString(-780263928)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Edit Vendor  "
        Me.TopPanel.ResumeLayout(False)
        Me.MainTabControl.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GeneralPanel.ResumeLayout(False)
        Me.GeneralPanel.PerformLayout()
        Me.DetailTabPage.ResumeLayout(False)
        Me.DetailPanel.ResumeLayout(False)
        Me.DetailPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
