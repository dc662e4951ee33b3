Partial Class Adjustments
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Adjustments))
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.AdjustmentType = New System.Windows.Forms.ComboBox
        Me.Command1 = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me.DatePayment = New System.Windows.Forms.DateTimePicker
        Me.TotalPaid = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.OtherPaid = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.LateCharge = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.DepositPaid = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.RentPaid = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.AddList = New System.Windows.Forms.ListBox
        Me.UnitNumber = New System.Windows.Forms.ComboBox
        Me.Label2_4 = New System.Windows.Forms.Label
        Me.Label2_0 = New System.Windows.Forms.Label
        Me.Label2_1 = New System.Windows.Forms.Label
        Me.Label2_2 = New System.Windows.Forms.Label
        Me.Label2_3 = New System.Windows.Forms.Label
        Me.Command0 = New System.Windows.Forms.Button
        Me.PropertyBox = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1_0 = New System.Windows.Forms.Label
        Me.Label1_3 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.Label1_15 = New System.Windows.Forms.Label
        Me.Label1_16 = New System.Windows.Forms.Label
        Me.Label1_11 = New System.Windows.Forms.Label
        Me.Label1_12 = New System.Windows.Forms.Label
        Me.Label1_13 = New System.Windows.Forms.Label
        Me.Label1_14 = New System.Windows.Forms.Label
        Me.Label1_7 = New System.Windows.Forms.Label
        Me.Label1_8 = New System.Windows.Forms.Label
        Me.Label1_9 = New System.Windows.Forms.Label
        Me.Label1_10 = New System.Windows.Forms.Label
        Me.Label1_4 = New System.Windows.Forms.Label
        Me.PaneCaption1 = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.PaneCaption2 = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BalloonTip1
        '
        Me.BalloonTip1.AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom
        Me.BalloonTip1.CaptionIcon = CType(resources.GetObject(StringResolver.GetString(-780226937)), System.Drawing.Icon)
        '
        'AdjustmentType
        '
        Me.BalloonTip1.SetBalloonCaption(Me.AdjustmentType, StringResolver.GetString(-780226919))
        Me.BalloonTip1.SetBalloonText(Me.AdjustmentType, StringResolver.GetString(-780226893))
        Me.AdjustmentType.Cursor = System.Windows.Forms.Cursors.Default
        Me.AdjustmentType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AdjustmentType.DropDownWidth = 96
        Me.AdjustmentType.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdjustmentType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AdjustmentType.Location = New System.Drawing.Point(352, 40)
        Me.AdjustmentType.Name = StringResolver.GetString(-780226945)
        Me.AdjustmentType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AdjustmentType.Size = New System.Drawing.Size(96, 21)
        Me.AdjustmentType.TabIndex = 132
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.Command1, StringResolver.GetString(-780227064))
        Me.BalloonTip1.SetBalloonText(Me.Command1, StringResolver.GetString(-780227036))
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Command1.Location = New System.Drawing.Point(480, 323)
        Me.Command1.Name = StringResolver.GetString(-780226577)
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(120, 28)
        Me.Command1.TabIndex = 105
        Me.Command1.Text = StringResolver.GetString(-780226562)
        Me.Command1.UseVisualStyleBackColor = True
        Me.Command1.Visible = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.Command2, StringResolver.GetString(-780226677))
        Me.BalloonTip1.SetBalloonText(Me.Command2, StringResolver.GetString(-780226655))
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Command2.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Command2.Location = New System.Drawing.Point(480, 395)
        Me.Command2.Name = StringResolver.GetString(-780226780)
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(120, 28)
        Me.Command2.TabIndex = 107
        Me.Command2.Text = StringResolver.GetString(-780213414)
        Me.Command2.UseVisualStyleBackColor = True
        '
        'DatePayment
        '
        Me.BalloonTip1.SetBalloonCaption(Me.DatePayment, StringResolver.GetString(-780226761))
        Me.BalloonTip1.SetBalloonText(Me.DatePayment, StringResolver.GetString(-780227390))
        Me.DatePayment.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DatePayment.Location = New System.Drawing.Point(136, 8)
        Me.DatePayment.Name = StringResolver.GetString(-780227330)
        Me.DatePayment.Size = New System.Drawing.Size(106, 20)
        Me.DatePayment.TabIndex = 99
        Me.DatePayment.Value = New Date(2006, 8, 19, 0, 0, 0, 0)
        '
        'TotalPaid
        '
        Me.TotalPaid.AcceptsReturn = True
        Me.TotalPaid.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.TotalPaid, StringResolver.GetString(-780227444))
        Me.BalloonTip1.SetBalloonText(Me.TotalPaid, StringResolver.GetString(-780227427))
        Me.TotalPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TotalPaid.Enabled = False
        Me.TotalPaid.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TotalPaid.Location = New System.Drawing.Point(352, 200)
        Me.TotalPaid.MaskFormat = StringResolver.GetString(-780207652)
        Me.TotalPaid.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.TotalPaid.MaxLength = 10
        Me.TotalPaid.Name = StringResolver.GetString(-780227548)
        Me.TotalPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TotalPaid.Size = New System.Drawing.Size(96, 20)
        Me.TotalPaid.TabIndex = 104
        Me.TotalPaid.Text = StringResolver.GetString(-780207621)
        Me.TotalPaid.UseValidation = True
        '
        'OtherPaid
        '
        Me.OtherPaid.AcceptsReturn = True
        Me.OtherPaid.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.OtherPaid, StringResolver.GetString(-780227532))
        Me.BalloonTip1.SetBalloonText(Me.OtherPaid, StringResolver.GetString(-780227133))
        Me.OtherPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OtherPaid.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherPaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OtherPaid.Location = New System.Drawing.Point(352, 160)
        Me.OtherPaid.MaskFormat = StringResolver.GetString(-780207652)
        Me.OtherPaid.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.OtherPaid.MaxLength = 10
        Me.OtherPaid.Name = StringResolver.GetString(-780227179)
        Me.OtherPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OtherPaid.Size = New System.Drawing.Size(96, 20)
        Me.OtherPaid.TabIndex = 103
        Me.OtherPaid.Text = StringResolver.GetString(-780207621)
        Me.OtherPaid.UseValidation = True
        '
        'LateCharge
        '
        Me.LateCharge.AcceptsReturn = True
        Me.LateCharge.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.LateCharge, StringResolver.GetString(-780227163))
        Me.BalloonTip1.SetBalloonText(Me.LateCharge, StringResolver.GetString(-780227142))
        Me.LateCharge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LateCharge.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LateCharge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LateCharge.Location = New System.Drawing.Point(352, 128)
        Me.LateCharge.MaskFormat = StringResolver.GetString(-780207652)
        Me.LateCharge.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.LateCharge.MaxLength = 10
        Me.LateCharge.Name = StringResolver.GetString(-780207060)
        Me.LateCharge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LateCharge.Size = New System.Drawing.Size(96, 20)
        Me.LateCharge.TabIndex = 102
        Me.LateCharge.Text = StringResolver.GetString(-780207621)
        Me.LateCharge.UseValidation = True
        '
        'DepositPaid
        '
        Me.DepositPaid.AcceptsReturn = True
        Me.DepositPaid.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.DepositPaid, StringResolver.GetString(-780227317))
        Me.BalloonTip1.SetBalloonText(Me.DepositPaid, StringResolver.GetString(-780227293))
        Me.DepositPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DepositPaid.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepositPaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DepositPaid.Location = New System.Drawing.Point(352, 104)
        Me.DepositPaid.MaskFormat = StringResolver.GetString(-780207652)
        Me.DepositPaid.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.DepositPaid.MaxLength = 10
        Me.DepositPaid.Name = StringResolver.GetString(-780229897)
        Me.DepositPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DepositPaid.Size = New System.Drawing.Size(96, 20)
        Me.DepositPaid.TabIndex = 101
        Me.DepositPaid.Text = StringResolver.GetString(-780207621)
        Me.DepositPaid.UseValidation = True
        '
        'RentPaid
        '
        Me.RentPaid.AcceptsReturn = True
        Me.RentPaid.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.RentPaid, StringResolver.GetString(-780230011))
        Me.BalloonTip1.SetBalloonText(Me.RentPaid, StringResolver.GetString(-780229986))
        Me.RentPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RentPaid.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RentPaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RentPaid.Location = New System.Drawing.Point(352, 72)
        Me.RentPaid.MaskFormat = StringResolver.GetString(-780207652)
        Me.RentPaid.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.RentPaid.MaxLength = 10
        Me.RentPaid.Name = StringResolver.GetString(-780230053)
        Me.RentPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RentPaid.Size = New System.Drawing.Size(96, 20)
        Me.RentPaid.TabIndex = 100
        Me.RentPaid.Text = StringResolver.GetString(-780207621)
        Me.RentPaid.UseValidation = True
        '
        'AddList
        '
        Me.AddList.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.AddList, StringResolver.GetString(-780230038))
        Me.BalloonTip1.SetBalloonText(Me.AddList, StringResolver.GetString(-780230138))
        Me.AddList.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddList.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AddList.Location = New System.Drawing.Point(136, 68)
        Me.AddList.Name = StringResolver.GetString(-780230085)
        Me.AddList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddList.Size = New System.Drawing.Size(312, 43)
        Me.AddList.TabIndex = 98
        '
        'UnitNumber
        '
        Me.BalloonTip1.SetBalloonCaption(Me.UnitNumber, StringResolver.GetString(-780229683))
        Me.BalloonTip1.SetBalloonText(Me.UnitNumber, StringResolver.GetString(-780229669))
        Me.UnitNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.UnitNumber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitNumber.DropDownWidth = 312
        Me.UnitNumber.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitNumber.Location = New System.Drawing.Point(136, 36)
        Me.UnitNumber.Name = StringResolver.GetString(-780229723)
        Me.UnitNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitNumber.Size = New System.Drawing.Size(312, 21)
        Me.UnitNumber.TabIndex = 97
        '
        'Label2_4
        '
        Me.Label2_4.BackColor = System.Drawing.Color.Wheat
        Me.BalloonTip1.SetBalloonCaption(Me.Label2_4, StringResolver.GetString(-780229710))
        Me.BalloonTip1.SetBalloonText(Me.Label2_4, StringResolver.GetString(-780229814))
        Me.Label2_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_4.Enabled = False
        Me.Label2_4.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_4.Location = New System.Drawing.Point(136, 200)
        Me.Label2_4.Name = StringResolver.GetString(-780229857)
        Me.Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_4.Size = New System.Drawing.Size(78, 20)
        Me.Label2_4.TabIndex = 121
        Me.Label2_4.Text = StringResolver.GetString(-780229842)
        Me.Label2_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2_0
        '
        Me.Label2_0.BackColor = System.Drawing.Color.Wheat
        Me.BalloonTip1.SetBalloonCaption(Me.Label2_0, StringResolver.GetString(-780229838))
        Me.BalloonTip1.SetBalloonText(Me.Label2_0, StringResolver.GetString(-780230462))
        Me.Label2_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_0.Enabled = False
        Me.Label2_0.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_0.Location = New System.Drawing.Point(136, 72)
        Me.Label2_0.Name = StringResolver.GetString(-780230506)
        Me.Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_0.Size = New System.Drawing.Size(78, 20)
        Me.Label2_0.TabIndex = 112
        Me.Label2_0.Text = StringResolver.GetString(-780229842)
        Me.Label2_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2_1
        '
        Me.Label2_1.BackColor = System.Drawing.Color.Wheat
        Me.BalloonTip1.SetBalloonCaption(Me.Label2_1, StringResolver.GetString(-780230503))
        Me.BalloonTip1.SetBalloonText(Me.Label2_1, StringResolver.GetString(-780230476))
        Me.Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_1.Enabled = False
        Me.Label2_1.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_1.Location = New System.Drawing.Point(136, 96)
        Me.Label2_1.Name = StringResolver.GetString(-780230649)
        Me.Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_1.Size = New System.Drawing.Size(78, 19)
        Me.Label2_1.TabIndex = 111
        Me.Label2_1.Text = StringResolver.GetString(-780229842)
        Me.Label2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2_2
        '
        Me.Label2_2.BackColor = System.Drawing.Color.Wheat
        Me.BalloonTip1.SetBalloonCaption(Me.Label2_2, StringResolver.GetString(-780230634))
        Me.BalloonTip1.SetBalloonText(Me.Label2_2, StringResolver.GetString(-780230623))
        Me.Label2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_2.Enabled = False
        Me.Label2_2.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_2.Location = New System.Drawing.Point(136, 128)
        Me.Label2_2.Name = StringResolver.GetString(-780230148)
        Me.Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_2.Size = New System.Drawing.Size(78, 20)
        Me.Label2_2.TabIndex = 110
        Me.Label2_2.Text = StringResolver.GetString(-780229842)
        Me.Label2_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2_3
        '
        Me.Label2_3.BackColor = System.Drawing.Color.Wheat
        Me.BalloonTip1.SetBalloonCaption(Me.Label2_3, StringResolver.GetString(-780230257))
        Me.BalloonTip1.SetBalloonText(Me.Label2_3, StringResolver.GetString(-780230233))
        Me.Label2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_3.Enabled = False
        Me.Label2_3.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_3.Location = New System.Drawing.Point(136, 152)
        Me.Label2_3.Name = StringResolver.GetString(-780230296)
        Me.Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_3.Size = New System.Drawing.Size(78, 20)
        Me.Label2_3.TabIndex = 109
        Me.Label2_3.Text = StringResolver.GetString(-780229842)
        Me.Label2_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Command0
        '
        Me.Command0.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.Command0, StringResolver.GetString(-780230277))
        Me.BalloonTip1.SetBalloonText(Me.Command0, StringResolver.GetString(-780230379))
        Me.Command0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command0.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command0.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Command0.Location = New System.Drawing.Point(480, 355)
        Me.Command0.Name = StringResolver.GetString(-780228946)
        Me.Command0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command0.Size = New System.Drawing.Size(120, 28)
        Me.Command0.TabIndex = 106
        Me.Command0.Text = StringResolver.GetString(-780212358)
        Me.Command0.UseVisualStyleBackColor = True
        Me.Command0.Visible = False
        '
        'PropertyBox
        '
        Me.BalloonTip1.SetBalloonCaption(Me.PropertyBox, StringResolver.GetString(-780228943))
        Me.BalloonTip1.SetBalloonText(Me.PropertyBox, StringResolver.GetString(-780229056))
        Me.PropertyBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PropertyBox.FormattingEnabled = True
        Me.PropertyBox.Location = New System.Drawing.Point(136, 8)
        Me.PropertyBox.Name = StringResolver.GetString(-780229086)
        Me.PropertyBox.Size = New System.Drawing.Size(312, 21)
        Me.PropertyBox.TabIndex = 147
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(232, 40)
        Me.Label1.Name = StringResolver.GetString(-780211669)
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(106, 20)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = StringResolver.GetString(-780229072)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox2.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox2.Location = New System.Drawing.Point(472, 48)
        Me.ListBox2.Name = StringResolver.GetString(-780211901)
        Me.ListBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox2.Size = New System.Drawing.Size(34, 15)
        Me.ListBox2.TabIndex = 131
        Me.ListBox2.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox1.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox1.Location = New System.Drawing.Point(472, 40)
        Me.ListBox1.Name = StringResolver.GetString(-780211886)
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox1.Size = New System.Drawing.Size(34, 15)
        Me.ListBox1.TabIndex = 130
        Me.ListBox1.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.Location = New System.Drawing.Point(464, 8)
        Me.ComboBox1.Name = StringResolver.GetString(-780211867)
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox1.Size = New System.Drawing.Size(54, 21)
        Me.ComboBox1.TabIndex = 129
        Me.ComboBox1.Visible = False
        '
        'Label1_0
        '
        Me.Label1_0.BackColor = System.Drawing.Color.Transparent
        Me.Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_0.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_0.Location = New System.Drawing.Point(8, 60)
        Me.Label1_0.Name = StringResolver.GetString(-780228661)
        Me.Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_0.Size = New System.Drawing.Size(125, 20)
        Me.Label1_0.TabIndex = 127
        Me.Label1_0.Text = StringResolver.GetString(-780228646)
        Me.Label1_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1_3
        '
        Me.Label1_3.BackColor = System.Drawing.Color.Transparent
        Me.Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_3.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_3.Location = New System.Drawing.Point(8, 36)
        Me.Label1_3.Name = StringResolver.GetString(-780228631)
        Me.Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_3.Size = New System.Drawing.Size(125, 19)
        Me.Label1_3.TabIndex = 126
        Me.Label1_3.Text = StringResolver.GetString(-780228616)
        Me.Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line1.Location = New System.Drawing.Point(136, 192)
        Me.Line1.Name = StringResolver.GetString(-780228713)
        Me.Line1.Size = New System.Drawing.Size(308, 2)
        Me.Line1.TabIndex = 124
        '
        'Label1_15
        '
        Me.Label1_15.BackColor = System.Drawing.Color.Transparent
        Me.Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_15.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_15.Location = New System.Drawing.Point(16, 200)
        Me.Label1_15.Name = StringResolver.GetString(-780228709)
        Me.Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_15.Size = New System.Drawing.Size(107, 20)
        Me.Label1_15.TabIndex = 123
        Me.Label1_15.Text = StringResolver.GetString(-780228693)
        Me.Label1_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_16
        '
        Me.Label1_16.BackColor = System.Drawing.Color.Transparent
        Me.Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_16.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_16.Location = New System.Drawing.Point(232, 200)
        Me.Label1_16.Name = StringResolver.GetString(-780228680)
        Me.Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_16.Size = New System.Drawing.Size(107, 20)
        Me.Label1_16.TabIndex = 122
        Me.Label1_16.Text = StringResolver.GetString(-780228792)
        Me.Label1_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_11
        '
        Me.Label1_11.BackColor = System.Drawing.Color.Transparent
        Me.Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_11.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_11.Location = New System.Drawing.Point(264, 72)
        Me.Label1_11.Name = StringResolver.GetString(-780228764)
        Me.Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_11.Size = New System.Drawing.Size(78, 20)
        Me.Label1_11.TabIndex = 120
        Me.Label1_11.Text = StringResolver.GetString(-780228748)
        Me.Label1_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_12
        '
        Me.Label1_12.BackColor = System.Drawing.Color.Transparent
        Me.Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_12.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_12.Location = New System.Drawing.Point(240, 104)
        Me.Label1_12.Name = StringResolver.GetString(-780228744)
        Me.Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_12.Size = New System.Drawing.Size(107, 20)
        Me.Label1_12.TabIndex = 119
        Me.Label1_12.Text = StringResolver.GetString(-780228856)
        Me.Label1_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_13
        '
        Me.Label1_13.BackColor = System.Drawing.Color.Transparent
        Me.Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_13.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_13.Location = New System.Drawing.Point(224, 128)
        Me.Label1_13.Name = StringResolver.GetString(-780228837)
        Me.Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_13.Size = New System.Drawing.Size(117, 19)
        Me.Label1_13.TabIndex = 118
        Me.Label1_13.Text = StringResolver.GetString(-780228821)
        Me.Label1_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_14
        '
        Me.Label1_14.BackColor = System.Drawing.Color.Transparent
        Me.Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_14.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_14.Location = New System.Drawing.Point(240, 160)
        Me.Label1_14.Name = StringResolver.GetString(-780229434)
        Me.Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_14.Size = New System.Drawing.Size(107, 19)
        Me.Label1_14.TabIndex = 117
        Me.Label1_14.Text = StringResolver.GetString(-780229418)
        Me.Label1_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_7
        '
        Me.Label1_7.BackColor = System.Drawing.Color.Transparent
        Me.Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_7.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_7.Location = New System.Drawing.Point(24, 72)
        Me.Label1_7.Name = StringResolver.GetString(-780229413)
        Me.Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_7.Size = New System.Drawing.Size(104, 20)
        Me.Label1_7.TabIndex = 116
        Me.Label1_7.Text = StringResolver.GetString(-780229398)
        Me.Label1_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_8
        '
        Me.Label1_8.BackColor = System.Drawing.Color.Transparent
        Me.Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_8.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_8.Location = New System.Drawing.Point(24, 96)
        Me.Label1_8.Name = StringResolver.GetString(-780229382)
        Me.Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_8.Size = New System.Drawing.Size(104, 19)
        Me.Label1_8.TabIndex = 115
        Me.Label1_8.Text = StringResolver.GetString(-780229491)
        Me.Label1_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_9
        '
        Me.Label1_9.BackColor = System.Drawing.Color.Transparent
        Me.Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_9.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_9.Location = New System.Drawing.Point(8, 128)
        Me.Label1_9.Name = StringResolver.GetString(-780229480)
        Me.Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_9.Size = New System.Drawing.Size(120, 20)
        Me.Label1_9.TabIndex = 114
        Me.Label1_9.Text = StringResolver.GetString(-780229461)
        Me.Label1_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_10
        '
        Me.Label1_10.BackColor = System.Drawing.Color.Transparent
        Me.Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_10.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_10.Location = New System.Drawing.Point(24, 152)
        Me.Label1_10.Name = StringResolver.GetString(-780229566)
        Me.Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_10.Size = New System.Drawing.Size(104, 20)
        Me.Label1_10.TabIndex = 113
        Me.Label1_10.Text = StringResolver.GetString(-780229550)
        Me.Label1_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_4
        '
        Me.Label1_4.BackColor = System.Drawing.Color.Transparent
        Me.Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_4.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_4.Location = New System.Drawing.Point(8, 8)
        Me.Label1_4.Name = StringResolver.GetString(-780229533)
        Me.Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_4.Size = New System.Drawing.Size(130, 20)
        Me.Label1_4.TabIndex = 108
        Me.Label1_4.Text = StringResolver.GetString(-780229518)
        '
        'PaneCaption1
        '
        Me.PaneCaption1.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.PaneCaption1.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.PaneCaption1.Caption = StringResolver.GetString(-780221451)
        Me.PaneCaption1.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaneCaption1.ForeColor = System.Drawing.Color.Black
        Me.PaneCaption1.Location = New System.Drawing.Point(8, 8)
        Me.PaneCaption1.Name = StringResolver.GetString(-780210533)
        Me.PaneCaption1.Size = New System.Drawing.Size(464, 24)
        Me.PaneCaption1.TabIndex = 134
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(222, Integer), CType(231, Integer), CType(255, Integer))
        Me.Panel1.Controls.Add(Me.PropertyBox)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ListBox2)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.AddList)
        Me.Panel1.Controls.Add(Me.UnitNumber)
        Me.Panel1.Controls.Add(Me.Label1_0)
        Me.Panel1.Controls.Add(Me.Label1_3)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = StringResolver.GetString(-780211834)
        Me.Panel1.Size = New System.Drawing.Size(464, 125)
        Me.Panel1.TabIndex = 135
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(79, 11)
        Me.Label2.Name = StringResolver.GetString(-780211278)
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 146
        Me.Label2.Text = StringResolver.GetString(-780229624)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaneCaption2
        '
        Me.PaneCaption2.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.PaneCaption2.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.PaneCaption2.Caption = StringResolver.GetString(-780229608)
        Me.PaneCaption2.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaneCaption2.ForeColor = System.Drawing.Color.Black
        Me.PaneCaption2.Location = New System.Drawing.Point(8, 163)
        Me.PaneCaption2.Name = StringResolver.GetString(-780229571)
        Me.PaneCaption2.Size = New System.Drawing.Size(464, 24)
        Me.PaneCaption2.TabIndex = 136
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(222, Integer), CType(231, Integer), CType(255, Integer))
        Me.Panel2.Controls.Add(Me.Label1_12)
        Me.Panel2.Controls.Add(Me.Label2_3)
        Me.Panel2.Controls.Add(Me.Label1_13)
        Me.Panel2.Controls.Add(Me.Label1_14)
        Me.Panel2.Controls.Add(Me.DatePayment)
        Me.Panel2.Controls.Add(Me.Label2_1)
        Me.Panel2.Controls.Add(Me.Label1_9)
        Me.Panel2.Controls.Add(Me.TotalPaid)
        Me.Panel2.Controls.Add(Me.Label2_0)
        Me.Panel2.Controls.Add(Me.OtherPaid)
        Me.Panel2.Controls.Add(Me.Label1_7)
        Me.Panel2.Controls.Add(Me.LateCharge)
        Me.Panel2.Controls.Add(Me.DepositPaid)
        Me.Panel2.Controls.Add(Me.RentPaid)
        Me.Panel2.Controls.Add(Me.Label1_10)
        Me.Panel2.Controls.Add(Me.Label2_2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label1_8)
        Me.Panel2.Controls.Add(Me.Label1_4)
        Me.Panel2.Controls.Add(Me.Line1)
        Me.Panel2.Controls.Add(Me.Label1_15)
        Me.Panel2.Controls.Add(Me.Label1_16)
        Me.Panel2.Controls.Add(Me.Label2_4)
        Me.Panel2.Controls.Add(Me.Label1_11)
        Me.Panel2.Controls.Add(Me.AdjustmentType)
        Me.Panel2.Location = New System.Drawing.Point(8, 187)
        Me.Panel2.Name = StringResolver.GetString(-780206217)
        Me.Panel2.Size = New System.Drawing.Size(464, 232)
        Me.Panel2.TabIndex = 137
        '
        'ListBox3
        '
        Me.ListBox3.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox3.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox3.Location = New System.Drawing.Point(492, 51)
        Me.ListBox3.Name = StringResolver.GetString(-780212276)
        Me.ListBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox3.Size = New System.Drawing.Size(34, 15)
        Me.ListBox3.TabIndex = 138
        Me.ListBox3.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(552, 51)
        Me.ComboBox2.Name = StringResolver.GetString(-780229176)
        Me.ComboBox2.Size = New System.Drawing.Size(25, 21)
        Me.ComboBox2.TabIndex = 147
        Me.ComboBox2.Visible = False
        '
        'Adjustments
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(616, 446)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PaneCaption2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PaneCaption1)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command0)
        Me.Icon = CType(resources.GetObject(StringResolver.GetString(-780211974)), System.Drawing.Icon)
        Me.Name = StringResolver.GetString(-780207613)
        Me.Text = StringResolver.GetString(-780207613)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents AdjustmentType As System.Windows.Forms.ComboBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Friend WithEvents DatePayment As System.Windows.Forms.DateTimePicker
    Public WithEvents TotalPaid As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents OtherPaid As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents LateCharge As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents DepositPaid As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents RentPaid As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents ListBox2 As System.Windows.Forms.ListBox
    Public WithEvents ListBox1 As System.Windows.Forms.ListBox
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents AddList As System.Windows.Forms.ListBox
    Public WithEvents UnitNumber As System.Windows.Forms.ComboBox
    Public WithEvents Label1_0 As System.Windows.Forms.Label
    Public WithEvents Label1_3 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents Label1_15 As System.Windows.Forms.Label
    Public WithEvents Label1_16 As System.Windows.Forms.Label
    Public WithEvents Label2_4 As System.Windows.Forms.Label
    Public WithEvents Label1_11 As System.Windows.Forms.Label
    Public WithEvents Label1_12 As System.Windows.Forms.Label
    Public WithEvents Label1_13 As System.Windows.Forms.Label
    Public WithEvents Label1_14 As System.Windows.Forms.Label
    Public WithEvents Label1_7 As System.Windows.Forms.Label
    Public WithEvents Label1_8 As System.Windows.Forms.Label
    Public WithEvents Label1_9 As System.Windows.Forms.Label
    Public WithEvents Label1_10 As System.Windows.Forms.Label
    Public WithEvents Label2_0 As System.Windows.Forms.Label
    Public WithEvents Label2_1 As System.Windows.Forms.Label
    Public WithEvents Label2_2 As System.Windows.Forms.Label
    Public WithEvents Label2_3 As System.Windows.Forms.Label
    Public WithEvents Label1_4 As System.Windows.Forms.Label
    Public WithEvents Command0 As System.Windows.Forms.Button
    Friend WithEvents PaneCaption1 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PaneCaption2 As DordeTia.Components.AppearanceClass.GradientLabel
    Public WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents PropertyBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
