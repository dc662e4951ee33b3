<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MoveTenantIn
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MoveTenantIn))
        Me.Label11 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.LeaseTerm = New System.Windows.Forms.ComboBox
        Me.LeaseEnds = New System.Windows.Forms.DateTimePicker
        Me.Label13 = New System.Windows.Forms.Label
        Me.LeaseBegins = New System.Windows.Forms.DateTimePicker
        Me.Label14 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.UnitBox = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.PropertyBox = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.OtherPaid = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.DepositPaid = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.RentPaid = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label112a = New System.Windows.Forms.Label
        Me.Label114a = New System.Windows.Forms.Label
        Me.DatePayment = New System.Windows.Forms.DateTimePicker
        Me.TotalPaid = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.OtherDue = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.DepositDue = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.RentDue = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.Label14a = New System.Windows.Forms.Label
        Me.Label116a = New System.Windows.Forms.Label
        Me.Label11a = New System.Windows.Forms.Label
        Me.Label15a = New System.Windows.Forms.Label
        Me.Amount = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.Label16a = New System.Windows.Forms.Label
        Me.CheckNo = New System.Windows.Forms.TextBox
        Me.PaneCaption2 = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.Close_Button = New System.Windows.Forms.Button
        Me.Save_Button = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(17, 275)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(106, 20)
        Me.Label11.TabIndex = 86
        Me.Label11.Text = "Comments:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.ColumnHeadersHeight = 20
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ActiveBorder
        Me.DataGridView1.Location = New System.Drawing.Point(20, 298)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.RowHeadersWidth = 20
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.Size = New System.Drawing.Size(598, 91)
        Me.DataGridView1.TabIndex = 85
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.LeaseTerm)
        Me.Panel2.Controls.Add(Me.LeaseEnds)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.LeaseBegins)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.ComboBox2)
        Me.Panel2.Controls.Add(Me.UnitBox)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(Me.PropertyBox)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.OtherPaid)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.DataGridView1)
        Me.Panel2.Controls.Add(Me.DepositPaid)
        Me.Panel2.Controls.Add(Me.RentPaid)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label112a)
        Me.Panel2.Controls.Add(Me.Label114a)
        Me.Panel2.Controls.Add(Me.DatePayment)
        Me.Panel2.Controls.Add(Me.TotalPaid)
        Me.Panel2.Controls.Add(Me.OtherDue)
        Me.Panel2.Controls.Add(Me.DepositDue)
        Me.Panel2.Controls.Add(Me.RentDue)
        Me.Panel2.Controls.Add(Me.Label14a)
        Me.Panel2.Controls.Add(Me.Label116a)
        Me.Panel2.Controls.Add(Me.Label11a)
        Me.Panel2.Controls.Add(Me.Label15a)
        Me.Panel2.Controls.Add(Me.Amount)
        Me.Panel2.Controls.Add(Me.Label16a)
        Me.Panel2.Controls.Add(Me.CheckNo)
        Me.Panel2.Location = New System.Drawing.Point(12, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(635, 403)
        Me.Panel2.TabIndex = 148
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(331, 119)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 13)
        Me.Label15.TabIndex = 141
        Me.Label15.Text = "Lease Term"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LeaseTerm
        '
        Me.LeaseTerm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LeaseTerm.FormattingEnabled = True
        Me.LeaseTerm.Items.AddRange(New Object() {"1", "3", "6", "9", "12"})
        Me.LeaseTerm.Location = New System.Drawing.Point(407, 116)
        Me.LeaseTerm.Name = "LeaseTerm"
        Me.LeaseTerm.Size = New System.Drawing.Size(110, 21)
        Me.LeaseTerm.TabIndex = 140
        '
        'LeaseEnds
        '
        Me.LeaseEnds.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.LeaseEnds.Location = New System.Drawing.Point(407, 143)
        Me.LeaseEnds.Name = "LeaseEnds"
        Me.LeaseEnds.Size = New System.Drawing.Size(109, 20)
        Me.LeaseEnds.TabIndex = 139
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(330, 147)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 138
        Me.Label13.Text = "Lease Ends"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LeaseBegins
        '
        Me.LeaseBegins.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.LeaseBegins.Location = New System.Drawing.Point(407, 90)
        Me.LeaseBegins.Name = "LeaseBegins"
        Me.LeaseBegins.Size = New System.Drawing.Size(109, 20)
        Me.LeaseBegins.TabIndex = 137
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(322, 94)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 13)
        Me.Label14.TabIndex = 136
        Me.Label14.Text = "Lease Begins"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(601, 6)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(35, 21)
        Me.ComboBox2.TabIndex = 135
        Me.ComboBox2.Visible = False
        '
        'UnitBox
        '
        Me.UnitBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitBox.FormattingEnabled = True
        Me.UnitBox.Location = New System.Drawing.Point(126, 33)
        Me.UnitBox.Name = "UnitBox"
        Me.UnitBox.Size = New System.Drawing.Size(458, 21)
        Me.UnitBox.TabIndex = 134
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(87, 36)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(26, 13)
        Me.Label27.TabIndex = 133
        Me.Label27.Text = "Unit"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(601, 33)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(35, 21)
        Me.ComboBox1.TabIndex = 132
        Me.ComboBox1.Visible = False
        '
        'PropertyBox
        '
        Me.PropertyBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PropertyBox.FormattingEnabled = True
        Me.PropertyBox.Location = New System.Drawing.Point(126, 6)
        Me.PropertyBox.Name = "PropertyBox"
        Me.PropertyBox.Size = New System.Drawing.Size(458, 21)
        Me.PropertyBox.TabIndex = 131
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(67, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 130
        Me.Label4.Text = "Property"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(9, 242)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(107, 19)
        Me.Label3.TabIndex = 128
        Me.Label3.Text = "Other Paid:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'OtherPaid
        '
        Me.OtherPaid.AcceptsReturn = True
        Me.OtherPaid.BackColor = System.Drawing.SystemColors.Window
        Me.OtherPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OtherPaid.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherPaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OtherPaid.Location = New System.Drawing.Point(126, 242)
        Me.OtherPaid.MaskFormat = "##,###.##"
        Me.OtherPaid.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.OtherPaid.MaxLength = 10
        Me.OtherPaid.Name = "OtherPaid"
        Me.OtherPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OtherPaid.Size = New System.Drawing.Size(96, 20)
        Me.OtherPaid.TabIndex = 127
        Me.OtherPaid.Text = "0.00"
        Me.OtherPaid.UseValidation = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(9, 180)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(107, 20)
        Me.Label2.TabIndex = 126
        Me.Label2.Text = "Security Deposit:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DepositPaid
        '
        Me.DepositPaid.AcceptsReturn = True
        Me.DepositPaid.BackColor = System.Drawing.SystemColors.Window
        Me.DepositPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DepositPaid.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepositPaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DepositPaid.Location = New System.Drawing.Point(126, 180)
        Me.DepositPaid.MaskFormat = "##,###.##"
        Me.DepositPaid.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.DepositPaid.MaxLength = 10
        Me.DepositPaid.Name = "DepositPaid"
        Me.DepositPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DepositPaid.Size = New System.Drawing.Size(96, 20)
        Me.DepositPaid.TabIndex = 125
        Me.DepositPaid.Text = "0.00"
        Me.DepositPaid.UseValidation = True
        '
        'RentPaid
        '
        Me.RentPaid.AcceptsReturn = True
        Me.RentPaid.BackColor = System.Drawing.SystemColors.Window
        Me.RentPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RentPaid.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RentPaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RentPaid.Location = New System.Drawing.Point(126, 117)
        Me.RentPaid.MaskFormat = "##,###.##"
        Me.RentPaid.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.RentPaid.MaxLength = 10
        Me.RentPaid.Name = "RentPaid"
        Me.RentPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RentPaid.Size = New System.Drawing.Size(96, 20)
        Me.RentPaid.TabIndex = 123
        Me.RentPaid.Text = "0.00"
        Me.RentPaid.UseValidation = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(18, 117)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(98, 20)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = "Rental Amount:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label112a
        '
        Me.Label112a.BackColor = System.Drawing.Color.Transparent
        Me.Label112a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label112a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112a.Location = New System.Drawing.Point(9, 154)
        Me.Label112a.Name = "Label112a"
        Me.Label112a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label112a.Size = New System.Drawing.Size(107, 20)
        Me.Label112a.TabIndex = 119
        Me.Label112a.Text = "Paid Date:"
        Me.Label112a.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label114a
        '
        Me.Label114a.BackColor = System.Drawing.Color.Transparent
        Me.Label114a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114a.Location = New System.Drawing.Point(9, 216)
        Me.Label114a.Name = "Label114a"
        Me.Label114a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114a.Size = New System.Drawing.Size(107, 19)
        Me.Label114a.TabIndex = 117
        Me.Label114a.Text = "Other Due Type:"
        Me.Label114a.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DatePayment
        '
        Me.DatePayment.Checked = False
        Me.DatePayment.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePayment.Location = New System.Drawing.Point(406, 239)
        Me.DatePayment.Name = "DatePayment"
        Me.DatePayment.Size = New System.Drawing.Size(106, 20)
        Me.DatePayment.TabIndex = 99
        Me.DatePayment.Value = New Date(2006, 8, 17, 0, 0, 0, 0)
        '
        'TotalPaid
        '
        Me.TotalPaid.AcceptsReturn = True
        Me.TotalPaid.BackColor = System.Drawing.SystemColors.Window
        Me.TotalPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TotalPaid.Enabled = False
        Me.TotalPaid.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TotalPaid.Location = New System.Drawing.Point(406, 203)
        Me.TotalPaid.MaskFormat = "##,###.##"
        Me.TotalPaid.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.TotalPaid.MaxLength = 10
        Me.TotalPaid.Name = "TotalPaid"
        Me.TotalPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TotalPaid.Size = New System.Drawing.Size(106, 20)
        Me.TotalPaid.TabIndex = 104
        Me.TotalPaid.Text = "0.00"
        Me.TotalPaid.UseValidation = True
        '
        'OtherDue
        '
        Me.OtherDue.AcceptsReturn = True
        Me.OtherDue.BackColor = System.Drawing.SystemColors.Window
        Me.OtherDue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OtherDue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherDue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OtherDue.Location = New System.Drawing.Point(126, 216)
        Me.OtherDue.MaskFormat = "##,###.##"
        Me.OtherDue.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.OtherDue.MaxLength = 10
        Me.OtherDue.Name = "OtherDue"
        Me.OtherDue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OtherDue.Size = New System.Drawing.Size(96, 20)
        Me.OtherDue.TabIndex = 103
        Me.OtherDue.Text = "0.00"
        Me.OtherDue.UseValidation = True
        '
        'DepositDue
        '
        Me.DepositDue.AcceptsReturn = True
        Me.DepositDue.BackColor = System.Drawing.SystemColors.Window
        Me.DepositDue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DepositDue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepositDue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DepositDue.Location = New System.Drawing.Point(126, 154)
        Me.DepositDue.MaskFormat = "##,###.##"
        Me.DepositDue.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.DepositDue.MaxLength = 10
        Me.DepositDue.Name = "DepositDue"
        Me.DepositDue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DepositDue.Size = New System.Drawing.Size(96, 20)
        Me.DepositDue.TabIndex = 101
        Me.DepositDue.Text = "0.00"
        Me.DepositDue.UseValidation = True
        '
        'RentDue
        '
        Me.RentDue.AcceptsReturn = True
        Me.RentDue.BackColor = System.Drawing.SystemColors.Window
        Me.RentDue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RentDue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RentDue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RentDue.Location = New System.Drawing.Point(126, 91)
        Me.RentDue.MaskFormat = "##,###.##"
        Me.RentDue.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.RentDue.MaxLength = 10
        Me.RentDue.Name = "RentDue"
        Me.RentDue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RentDue.Size = New System.Drawing.Size(96, 20)
        Me.RentDue.TabIndex = 100
        Me.RentDue.Text = "0.00"
        Me.RentDue.UseValidation = True
        '
        'Label14a
        '
        Me.Label14a.BackColor = System.Drawing.Color.Transparent
        Me.Label14a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14a.Location = New System.Drawing.Point(263, 239)
        Me.Label14a.Name = "Label14a"
        Me.Label14a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14a.Size = New System.Drawing.Size(130, 20)
        Me.Label14a.TabIndex = 108
        Me.Label14a.Text = "Tenant Move Out Date:"
        Me.Label14a.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label116a
        '
        Me.Label116a.BackColor = System.Drawing.Color.Transparent
        Me.Label116a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label116a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116a.Location = New System.Drawing.Point(286, 203)
        Me.Label116a.Name = "Label116a"
        Me.Label116a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116a.Size = New System.Drawing.Size(107, 20)
        Me.Label116a.TabIndex = 122
        Me.Label116a.Text = "Total Received:"
        Me.Label116a.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11a
        '
        Me.Label11a.BackColor = System.Drawing.Color.Transparent
        Me.Label11a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11a.Location = New System.Drawing.Point(38, 91)
        Me.Label11a.Name = "Label11a"
        Me.Label11a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11a.Size = New System.Drawing.Size(78, 20)
        Me.Label11a.TabIndex = 120
        Me.Label11a.Text = "Total Due:"
        Me.Label11a.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15a
        '
        Me.Label15a.BackColor = System.Drawing.Color.Transparent
        Me.Label15a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15a.Location = New System.Drawing.Point(300, 177)
        Me.Label15a.Name = "Label15a"
        Me.Label15a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15a.Size = New System.Drawing.Size(93, 21)
        Me.Label15a.TabIndex = 70
        Me.Label15a.Text = "Amount:"
        Me.Label15a.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Amount
        '
        Me.Amount.AcceptsReturn = True
        Me.Amount.BackColor = System.Drawing.SystemColors.Window
        Me.Amount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Amount.Enabled = False
        Me.Amount.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Amount.Location = New System.Drawing.Point(406, 177)
        Me.Amount.MaskFormat = "##,###.##"
        Me.Amount.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.Amount.MaxLength = 10
        Me.Amount.Name = "Amount"
        Me.Amount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Amount.Size = New System.Drawing.Size(106, 20)
        Me.Amount.TabIndex = 4
        Me.Amount.Text = "0.00"
        Me.Amount.UseValidation = True
        '
        'Label16a
        '
        Me.Label16a.BackColor = System.Drawing.Color.Transparent
        Me.Label16a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16a.Location = New System.Drawing.Point(289, 268)
        Me.Label16a.Name = "Label16a"
        Me.Label16a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16a.Size = New System.Drawing.Size(104, 21)
        Me.Label16a.TabIndex = 69
        Me.Label16a.Text = "Receipt Number:"
        Me.Label16a.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CheckNo
        '
        Me.CheckNo.AcceptsReturn = True
        Me.CheckNo.BackColor = System.Drawing.SystemColors.Window
        Me.CheckNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CheckNo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckNo.Location = New System.Drawing.Point(406, 265)
        Me.CheckNo.MaxLength = 15
        Me.CheckNo.Name = "CheckNo"
        Me.CheckNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckNo.Size = New System.Drawing.Size(106, 20)
        Me.CheckNo.TabIndex = 5
        '
        'PaneCaption2
        '
        Me.PaneCaption2.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.PaneCaption2.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.PaneCaption2.Caption = "Tenant Move In"
        Me.PaneCaption2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaneCaption2.ForeColor = System.Drawing.Color.Black
        Me.PaneCaption2.Location = New System.Drawing.Point(12, 12)
        Me.PaneCaption2.Name = "PaneCaption2"
        Me.PaneCaption2.Size = New System.Drawing.Size(635, 24)
        Me.PaneCaption2.TabIndex = 147
        '
        'Close_Button
        '
        Me.Close_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Close_Button.Location = New System.Drawing.Point(530, 445)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(120, 28)
        Me.Close_Button.TabIndex = 149
        Me.Close_Button.Text = "&Close"
        Me.Close_Button.UseVisualStyleBackColor = True
        '
        'Save_Button
        '
        Me.Save_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Save_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Save_Button.Location = New System.Drawing.Point(404, 445)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(120, 28)
        Me.Save_Button.TabIndex = 150
        Me.Save_Button.Text = "&Move In Tenant"
        Me.Save_Button.UseVisualStyleBackColor = True
        '
        'MoveTenantIn
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(659, 485)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.Save_Button)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PaneCaption2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MoveTenantIn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Move Tenant In"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents Label112a As System.Windows.Forms.Label
    Public WithEvents Label114a As System.Windows.Forms.Label
    Friend WithEvents DatePayment As System.Windows.Forms.DateTimePicker
    Public WithEvents TotalPaid As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents OtherDue As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents DepositDue As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents RentDue As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label14a As System.Windows.Forms.Label
    Public WithEvents Label116a As System.Windows.Forms.Label
    Public WithEvents Label11a As System.Windows.Forms.Label
    Public WithEvents Label15a As System.Windows.Forms.Label
    Public WithEvents Amount As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label16a As System.Windows.Forms.Label
    Public WithEvents CheckNo As System.Windows.Forms.TextBox
    Friend WithEvents PaneCaption2 As DordeTia.Components.AppearanceClass.GradientLabel
    Public WithEvents RentPaid As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents DepositPaid As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents OtherPaid As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents Close_Button As System.Windows.Forms.Button
    Friend WithEvents Save_Button As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents UnitBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PropertyBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LeaseTerm As System.Windows.Forms.ComboBox
    Friend WithEvents LeaseEnds As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LeaseBegins As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
