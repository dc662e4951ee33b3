Partial Class MonthlyCredit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MonthlyCredit))
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.LastName = New System.Windows.Forms.TextBox
        Me.FirstName = New System.Windows.Forms.TextBox
        Me.CreditName = New System.Windows.Forms.TextBox
        Me.TypeTenant = New System.Windows.Forms.ComboBox
        Me.EndDate = New System.Windows.Forms.DateTimePicker
        Me.StartDate = New System.Windows.Forms.DateTimePicker
        Me.CreditAmt = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.MonthlyRent = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.UnitNumber = New System.Windows.Forms.ComboBox
        Me.Save_Button = New System.Windows.Forms.Button
        Me.Close_Button = New System.Windows.Forms.Button
        Me.PropertyBox = New System.Windows.Forms.ComboBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1_4 = New System.Windows.Forms.Label
        Me.Label1_5 = New System.Windows.Forms.Label
        Me.Label1_6 = New System.Windows.Forms.Label
        Me.Label1_0 = New System.Windows.Forms.Label
        Me.PaneCaption2 = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label1_2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1_3 = New System.Windows.Forms.Label
        Me.PaneCaption1 = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BalloonTip1
        '
        Me.BalloonTip1.AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom
        Me.BalloonTip1.CaptionIcon = CType(resources.GetObject(StringResolver.GetString(-780226937)), System.Drawing.Icon)
        Me.BalloonTip1.SetBalloonCaption(Me.LastName, StringResolver.GetString(-780235167))
        Me.BalloonTip1.SetBalloonText(Me.LastName, StringResolver.GetString(-780235151))
        '
        'LastName
        '
        Me.LastName.Location = New System.Drawing.Point(136, 64)
        Me.LastName.MaxLength = 30
        Me.LastName.Name = "LastName"
        Me.LastName.Size = New System.Drawing.Size(134, 20)
        Me.LastName.TabIndex = 115
        '
        'FirstName
        '
        Me.BalloonTip1.SetBalloonCaption(Me.FirstName, StringResolver.GetString(-780234770))
        Me.BalloonTip1.SetBalloonText(Me.FirstName, StringResolver.GetString(-780234753))
        Me.FirstName.Location = New System.Drawing.Point(136, 32)
        Me.FirstName.MaxLength = 25
        Me.FirstName.Name = "FirstName"
        Me.FirstName.Size = New System.Drawing.Size(134, 20)
        Me.FirstName.TabIndex = 114
        '
        'CreditName
        '
        Me.BalloonTip1.SetBalloonCaption(Me.CreditName, StringResolver.GetString(-780234899))
        Me.BalloonTip1.SetBalloonText(Me.CreditName, StringResolver.GetString(-780234885))
        Me.CreditName.Location = New System.Drawing.Point(136, 8)
        Me.CreditName.MaxLength = 50
        Me.CreditName.Name = "CreditName"
        Me.CreditName.Size = New System.Drawing.Size(259, 20)
        Me.CreditName.TabIndex = 111
        '
        'TypeTenant
        '
        Me.BalloonTip1.SetBalloonCaption(Me.TypeTenant, StringResolver.GetString(-780234953))
        Me.BalloonTip1.SetBalloonText(Me.TypeTenant, StringResolver.GetString(-780235579))
        Me.TypeTenant.Cursor = System.Windows.Forms.Cursors.Default
        Me.TypeTenant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeTenant.DropDownWidth = 182
        Me.TypeTenant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeTenant.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TypeTenant.Items.AddRange(New Object() {StringResolver.GetString(-780235640), StringResolver.GetString(-780235623), StringResolver.GetString(-780235608), StringResolver.GetString(-780235587), StringResolver.GetString(-780235697), StringResolver.GetString(-780235693), StringResolver.GetString(-780235673)})
        Me.TypeTenant.Location = New System.Drawing.Point(136, 96)
        Me.TypeTenant.Name = "TypeTenant"
        Me.TypeTenant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TypeTenant.Size = New System.Drawing.Size(182, 21)
        Me.TypeTenant.Sorted = True
        Me.TypeTenant.TabIndex = 109
        '
        'EndDate
        '
        Me.BalloonTip1.SetBalloonCaption(Me.EndDate, StringResolver.GetString(-780235769))
        Me.BalloonTip1.SetBalloonText(Me.EndDate, StringResolver.GetString(-780235755))
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDate.Location = New System.Drawing.Point(136, 192)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(125, 20)
        Me.EndDate.TabIndex = 108
        Me.EndDate.Value = New Date(2006, 8, 6, 0, 0, 0, 0)
        '
        'StartDate
        '
        Me.BalloonTip1.SetBalloonCaption(Me.StartDate, StringResolver.GetString(-780235300))
        Me.BalloonTip1.SetBalloonText(Me.StartDate, StringResolver.GetString(-780235288))
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDate.Location = New System.Drawing.Point(136, 168)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(125, 20)
        Me.StartDate.TabIndex = 107
        Me.StartDate.Value = New Date(2006, 8, 6, 0, 0, 0, 0)
        '
        'CreditAmt
        '
        Me.CreditAmt.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.CreditAmt, StringResolver.GetString(-780235453))
        Me.BalloonTip1.SetBalloonText(Me.CreditAmt, StringResolver.GetString(-780235430))
        Me.CreditAmt.Location = New System.Drawing.Point(136, 128)
        Me.CreditAmt.MaskFormat = "#,##0.00"
        Me.CreditAmt.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.doubleNbs
        Me.CreditAmt.MaxLength = 15
        Me.CreditAmt.Name = "CreditAmt"
        Me.CreditAmt.Size = New System.Drawing.Size(120, 20)
        Me.CreditAmt.TabIndex = 106
        Me.CreditAmt.UseValidation = True
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.BalloonTip1.SetBalloonCaption(Me.ListView1, StringResolver.GetString(-780235471))
        Me.BalloonTip1.SetBalloonText(Me.ListView1, StringResolver.GetString(-780238135))
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.Location = New System.Drawing.Point(133, 100)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(298, 92)
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView1.TabIndex = 101
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = StringResolver.GetString(-780217763)
        Me.ColumnHeader1.Width = 145
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = StringResolver.GetString(-780216844)
        Me.ColumnHeader2.Width = 93
        '
        'MonthlyRent
        '
        Me.MonthlyRent.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.MonthlyRent, StringResolver.GetString(-780238212))
        Me.BalloonTip1.SetBalloonText(Me.MonthlyRent, StringResolver.GetString(-780238325))
        Me.MonthlyRent.Enabled = False
        Me.MonthlyRent.Location = New System.Drawing.Point(133, 68)
        Me.MonthlyRent.MaskFormat = "#,##0.00"
        Me.MonthlyRent.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.doubleNbs
        Me.MonthlyRent.MaxLength = 15
        Me.MonthlyRent.Name = "MonthlyRent"
        Me.MonthlyRent.ReadOnly = True
        Me.MonthlyRent.Size = New System.Drawing.Size(120, 20)
        Me.MonthlyRent.TabIndex = 99
        Me.MonthlyRent.UseValidation = True
        '
        'UnitNumber
        '
        Me.BalloonTip1.SetBalloonCaption(Me.UnitNumber, StringResolver.GetString(-780229683))
        Me.BalloonTip1.SetBalloonText(Me.UnitNumber, StringResolver.GetString(-780237827))
        Me.UnitNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.UnitNumber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitNumber.DropDownWidth = 298
        Me.UnitNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitNumber.Location = New System.Drawing.Point(133, 36)
        Me.UnitNumber.Name = "UnitNumber"
        Me.UnitNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitNumber.Size = New System.Drawing.Size(298, 21)
        Me.UnitNumber.TabIndex = 95
        '
        'Save_Button
        '
        Me.Save_Button.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.Save_Button, StringResolver.GetString(-780237894))
        Me.BalloonTip1.SetBalloonText(Me.Save_Button, StringResolver.GetString(-780238008))
        Me.Save_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Save_Button.Location = New System.Drawing.Point(462, 432)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(120, 26)
        Me.Save_Button.TabIndex = 140
        Me.Save_Button.Text = StringResolver.GetString(-780207671)
        Me.Save_Button.UseVisualStyleBackColor = True
        '
        'Close_Button
        '
        Me.Close_Button.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.Close_Button, StringResolver.GetString(-780238033))
        Me.BalloonTip1.SetBalloonText(Me.Close_Button, StringResolver.GetString(-780238022))
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Close_Button.Location = New System.Drawing.Point(462, 464)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(120, 26)
        Me.Close_Button.TabIndex = 139
        Me.Close_Button.Text = StringResolver.GetString(-780211646)
        Me.Close_Button.UseVisualStyleBackColor = True
        '
        'PropertyBox
        '
        Me.BalloonTip1.SetBalloonCaption(Me.PropertyBox, StringResolver.GetString(-780228943))
        Me.BalloonTip1.SetBalloonText(Me.PropertyBox, StringResolver.GetString(-780229056))
        Me.PropertyBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PropertyBox.FormattingEnabled = True
        Me.PropertyBox.Location = New System.Drawing.Point(133, 9)
        Me.PropertyBox.Name = "PropertyBox"
        Me.PropertyBox.Size = New System.Drawing.Size(298, 21)
        Me.PropertyBox.TabIndex = 149
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Me.LastName)
        Me.Panel2.Controls.Add(Me.FirstName)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.CreditName)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.TypeTenant)
        Me.Panel2.Controls.Add(Me.EndDate)
        Me.Panel2.Controls.Add(Me.StartDate)
        Me.Panel2.Controls.Add(Me.CreditAmt)
        Me.Panel2.Controls.Add(Me.Label1_4)
        Me.Panel2.Controls.Add(Me.Label1_5)
        Me.Panel2.Controls.Add(Me.Label1_6)
        Me.Panel2.Controls.Add(Me.Label1_0)
        Me.Panel2.Location = New System.Drawing.Point(8, 266)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(448, 224)
        Me.Panel2.TabIndex = 144
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(16, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(112, 20)
        Me.Label6.TabIndex = 113
        Me.Label6.Text = "Last Name or Co."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(124, 19)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "Credit Name"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(117, 20)
        Me.Label4.TabIndex = 110
        Me.Label4.Text = "Tenant Type"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_4
        '
        Me.Label1_4.BackColor = System.Drawing.Color.Transparent
        Me.Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_4.Location = New System.Drawing.Point(8, 128)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_4.Size = New System.Drawing.Size(124, 19)
        Me.Label1_4.TabIndex = 105
        Me.Label1_4.Text = "Credit Amount"
        Me.Label1_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_5
        '
        Me.Label1_5.BackColor = System.Drawing.Color.Transparent
        Me.Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_5.Location = New System.Drawing.Point(16, 168)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_5.Size = New System.Drawing.Size(112, 19)
        Me.Label1_5.TabIndex = 104
        Me.Label1_5.Text = "Start Date"
        Me.Label1_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_6
        '
        Me.Label1_6.BackColor = System.Drawing.Color.Transparent
        Me.Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_6.Location = New System.Drawing.Point(40, 192)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_6.Size = New System.Drawing.Size(88, 20)
        Me.Label1_6.TabIndex = 103
        Me.Label1_6.Text = "End Date"
        Me.Label1_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_0
        '
        Me.Label1_0.BackColor = System.Drawing.Color.Transparent
        Me.Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_0.Location = New System.Drawing.Point(16, 32)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_0.Size = New System.Drawing.Size(112, 20)
        Me.Label1_0.TabIndex = 102
        Me.Label1_0.Text = "First Name"
        Me.Label1_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PaneCaption2
        '
        Me.PaneCaption2.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.PaneCaption2.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.PaneCaption2.Caption = "Credit Information"
        Me.PaneCaption2.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaneCaption2.ForeColor = System.Drawing.Color.Black
        Me.PaneCaption2.Location = New System.Drawing.Point(8, 242)
        Me.PaneCaption2.Name = "PaneCaption2"
        Me.PaneCaption2.Size = New System.Drawing.Size(448, 24)
        Me.PaneCaption2.TabIndex = 143
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PropertyBox)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ListView1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.MonthlyRent)
        Me.Panel1.Controls.Add(Me.Label1_2)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.UnitNumber)
        Me.Panel1.Controls.Add(Me.Label1_3)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(448, 204)
        Me.Panel1.TabIndex = 142
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(76, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 148
        Me.Label2.Text = StringResolver.GetString(-780229624)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(18, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(115, 19)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "Possible Tenants"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1_2
        '
        Me.Label1_2.BackColor = System.Drawing.Color.Transparent
        Me.Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_2.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_2.Location = New System.Drawing.Point(8, 68)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_2.Size = New System.Drawing.Size(117, 19)
        Me.Label1_2.TabIndex = 98
        Me.Label1_2.Text = "Year and Month"
        Me.Label1_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.Location = New System.Drawing.Point(377, 60)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox1.Size = New System.Drawing.Size(54, 21)
        Me.ComboBox1.TabIndex = 97
        Me.ComboBox1.Visible = False
        '
        'Label1_3
        '
        Me.Label1_3.BackColor = System.Drawing.Color.Transparent
        Me.Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_3.Location = New System.Drawing.Point(8, 36)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_3.Size = New System.Drawing.Size(125, 20)
        Me.Label1_3.TabIndex = 96
        Me.Label1_3.Text = "Unit Number"
        Me.Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PaneCaption1
        '
        Me.PaneCaption1.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.PaneCaption1.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.PaneCaption1.Caption = "Select the Unit Property and Unit Number"
        Me.PaneCaption1.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaneCaption1.ForeColor = System.Drawing.Color.Black
        Me.PaneCaption1.Location = New System.Drawing.Point(8, 8)
        Me.PaneCaption1.Name = "PaneCaption1"
        Me.PaneCaption1.Size = New System.Drawing.Size(448, 24)
        Me.PaneCaption1.TabIndex = 141
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(495, 12)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(25, 21)
        Me.ComboBox2.TabIndex = 148
        Me.ComboBox2.Visible = False
        '
        'MonthlyCredit
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(594, 502)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PaneCaption2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PaneCaption1)
        Me.Controls.Add(Me.Save_Button)
        Me.Controls.Add(Me.Close_Button)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MonthlyCredit"
        Me.Text = "Monthly Credit"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LastName As System.Windows.Forms.TextBox
    Friend WithEvents FirstName As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CreditName As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents TypeTenant As System.Windows.Forms.ComboBox
    Friend WithEvents EndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents CreditAmt As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label1_4 As System.Windows.Forms.Label
    Public WithEvents Label1_5 As System.Windows.Forms.Label
    Public WithEvents Label1_6 As System.Windows.Forms.Label
    Public WithEvents Label1_0 As System.Windows.Forms.Label
    Friend WithEvents PaneCaption2 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MonthlyRent As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label1_2 As System.Windows.Forms.Label
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents UnitNumber As System.Windows.Forms.ComboBox
    Public WithEvents Label1_3 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PaneCaption1 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents Save_Button As System.Windows.Forms.Button
    Friend WithEvents PropertyBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Close_Button As System.Windows.Forms.Button

End Class
