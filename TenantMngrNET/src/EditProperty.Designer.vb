<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditProperty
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditProperty))
        Me.PaneCaption2 = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.Close_Button = New System.Windows.Forms.Button
        Me.Save_Button = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PropertyName = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.State = New System.Windows.Forms.ComboBox
        Me.ZipCode = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.City = New System.Windows.Forms.TextBox
        Me.Address2 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Type = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Description = New System.Windows.Forms.TextBox
        Me.Address = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.WorkPhone = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.FaxPhone = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Manager = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Comments = New System.Windows.Forms.TextBox
        Me.Label3_10 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.Panel3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PaneCaption2
        '
        Me.PaneCaption2.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.PaneCaption2.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.PaneCaption2.Caption = "Edit Property"
        Me.PaneCaption2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaneCaption2.ForeColor = System.Drawing.Color.Black
        Me.PaneCaption2.Location = New System.Drawing.Point(12, 12)
        Me.PaneCaption2.Name = "PaneCaption2"
        Me.PaneCaption2.Size = New System.Drawing.Size(749, 24)
        Me.PaneCaption2.TabIndex = 816
        '
        'Close_Button
        '
        Me.Close_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Close_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Close_Button.Location = New System.Drawing.Point(649, 446)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(112, 28)
        Me.Close_Button.TabIndex = 1
        Me.Close_Button.Text = "Cancel "
        Me.Close_Button.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Close_Button.UseVisualStyleBackColor = True
        '
        'Save_Button
        '
        Me.Save_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Save_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Save_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Save_Button.Location = New System.Drawing.Point(531, 446)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(112, 28)
        Me.Save_Button.TabIndex = 0
        Me.Save_Button.Text = "Save"
        Me.Save_Button.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Save_Button.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel3.Controls.Add(Me.TabControl1)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Location = New System.Drawing.Point(12, 36)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(748, 404)
        Me.Panel3.TabIndex = 815
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(720, 377)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(712, 351)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Property Information"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PropertyName)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.State)
        Me.Panel1.Controls.Add(Me.ZipCode)
        Me.Panel1.Controls.Add(Me.City)
        Me.Panel1.Controls.Add(Me.Address2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Type)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Description)
        Me.Panel1.Controls.Add(Me.Address)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(712, 351)
        Me.Panel1.TabIndex = 0
        '
        'PropertyName
        '
        Me.PropertyName.AcceptsReturn = True
        Me.PropertyName.BackColor = System.Drawing.SystemColors.Window
        Me.PropertyName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PropertyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PropertyName.Location = New System.Drawing.Point(163, 15)
        Me.PropertyName.MaxLength = 100
        Me.PropertyName.Name = "PropertyName"
        Me.PropertyName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PropertyName.Size = New System.Drawing.Size(324, 20)
        Me.PropertyName.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(10, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(104, 19)
        Me.Label7.TabIndex = 166
        Me.Label7.Text = "Property Type"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(10, 145)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(94, 20)
        Me.Label8.TabIndex = 165
        Me.Label8.Text = "State"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(10, 173)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(75, 20)
        Me.Label9.TabIndex = 164
        Me.Label9.Text = "ZipCode"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(10, 118)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(113, 19)
        Me.Label10.TabIndex = 163
        Me.Label10.Text = "City"
        '
        'State
        '
        Me.State.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.State.DropDownWidth = 86
        Me.State.Location = New System.Drawing.Point(163, 142)
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(86, 21)
        Me.State.TabIndex = 4
        '
        'ZipCode
        '
        Me.ZipCode.AcceptsReturn = True
        Me.ZipCode.BackColor = System.Drawing.SystemColors.Window
        Me.ZipCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZipCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ZipCode.Location = New System.Drawing.Point(163, 170)
        Me.ZipCode.MaskFormat = "00000-0000"
        Me.ZipCode.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.ZipCode
        Me.ZipCode.MaxLength = 12
        Me.ZipCode.Name = "ZipCode"
        Me.ZipCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ZipCode.Size = New System.Drawing.Size(78, 20)
        Me.ZipCode.TabIndex = 5
        Me.ZipCode.UseValidation = True
        '
        'City
        '
        Me.City.AcceptsReturn = True
        Me.City.BackColor = System.Drawing.SystemColors.Window
        Me.City.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.City.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.City.ForeColor = System.Drawing.SystemColors.WindowText
        Me.City.Location = New System.Drawing.Point(163, 115)
        Me.City.MaxLength = 40
        Me.City.Name = "City"
        Me.City.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.City.Size = New System.Drawing.Size(183, 20)
        Me.City.TabIndex = 3
        '
        'Address2
        '
        Me.Address2.AcceptsReturn = True
        Me.Address2.BackColor = System.Drawing.SystemColors.Window
        Me.Address2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Address2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Address2.Location = New System.Drawing.Point(163, 87)
        Me.Address2.MaxLength = 40
        Me.Address2.Name = "Address2"
        Me.Address2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Address2.Size = New System.Drawing.Size(183, 20)
        Me.Address2.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(10, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(106, 20)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "Property Name"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(10, 313)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(106, 20)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "Status"
        '
        'Type
        '
        Me.Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Type.DropDownWidth = 58
        Me.Type.Items.AddRange(New Object() {"Building", "Commercial", "Deceased", "Duplex", "Mobile Home", "Residential"})
        Me.Type.Location = New System.Drawing.Point(163, 313)
        Me.Type.Name = "Type"
        Me.Type.Size = New System.Drawing.Size(180, 21)
        Me.Type.Sorted = True
        Me.Type.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(10, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(106, 20)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Manager Phone"
        '
        'Description
        '
        Me.Description.AcceptsReturn = True
        Me.Description.BackColor = System.Drawing.SystemColors.Window
        Me.Description.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Description.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Description.Location = New System.Drawing.Point(163, 199)
        Me.Description.MaxLength = 255
        Me.Description.Multiline = True
        Me.Description.Name = "Description"
        Me.Description.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Description.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Description.Size = New System.Drawing.Size(463, 108)
        Me.Description.TabIndex = 6
        '
        'Address
        '
        Me.Address.AcceptsReturn = True
        Me.Address.BackColor = System.Drawing.SystemColors.Window
        Me.Address.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Address.Location = New System.Drawing.Point(163, 56)
        Me.Address.MaxLength = 60
        Me.Address.Name = "Address"
        Me.Address.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Address.Size = New System.Drawing.Size(221, 20)
        Me.Address.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(10, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(78, 20)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Address"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(712, 351)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Others"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.WorkPhone)
        Me.Panel2.Controls.Add(Me.FaxPhone)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Manager)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Comments)
        Me.Panel2.Controls.Add(Me.Label3_10)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(712, 351)
        Me.Panel2.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(10, 69)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(113, 19)
        Me.Label11.TabIndex = 173
        Me.Label11.Text = "Work Phone"
        '
        'WorkPhone
        '
        Me.WorkPhone.Location = New System.Drawing.Point(163, 41)
        Me.WorkPhone.MaskFormat = "(000) 000-0000"
        Me.WorkPhone.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Telephone
        Me.WorkPhone.MaxLength = 12
        Me.WorkPhone.Name = "WorkPhone"
        Me.WorkPhone.Size = New System.Drawing.Size(124, 20)
        Me.WorkPhone.TabIndex = 1
        Me.WorkPhone.UseValidation = True
        '
        'FaxPhone
        '
        Me.FaxPhone.Location = New System.Drawing.Point(163, 69)
        Me.FaxPhone.MaskFormat = "(000) 000-0000"
        Me.FaxPhone.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Telephone
        Me.FaxPhone.MaxLength = 12
        Me.FaxPhone.Name = "FaxPhone"
        Me.FaxPhone.Size = New System.Drawing.Size(124, 20)
        Me.FaxPhone.TabIndex = 2
        Me.FaxPhone.UseValidation = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(10, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(104, 19)
        Me.Label1.TabIndex = 170
        Me.Label1.Text = "Property Manager"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(10, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(113, 19)
        Me.Label4.TabIndex = 169
        Me.Label4.Text = "Fax Phone"
        '
        'Manager
        '
        Me.Manager.AcceptsReturn = True
        Me.Manager.BackColor = System.Drawing.SystemColors.Window
        Me.Manager.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Manager.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Manager.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Manager.Location = New System.Drawing.Point(163, 15)
        Me.Manager.MaxLength = 150
        Me.Manager.Name = "Manager"
        Me.Manager.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Manager.Size = New System.Drawing.Size(183, 20)
        Me.Manager.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.AutoEllipsis = True
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(52, 279)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 21)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Insert Date/Time"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Comments
        '
        Me.Comments.AcceptsReturn = True
        Me.Comments.BackColor = System.Drawing.SystemColors.Window
        Me.Comments.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Comments.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comments.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Comments.Location = New System.Drawing.Point(163, 117)
        Me.Comments.MaxLength = 100
        Me.Comments.Multiline = True
        Me.Comments.Name = "Comments"
        Me.Comments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Comments.Size = New System.Drawing.Size(528, 184)
        Me.Comments.TabIndex = 4
        '
        'Label3_10
        '
        Me.Label3_10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_10.Location = New System.Drawing.Point(19, 117)
        Me.Label3_10.Name = "Label3_10"
        Me.Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_10.Size = New System.Drawing.Size(77, 20)
        Me.Label3_10.TabIndex = 74
        Me.Label3_10.Text = "Comments"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(40, 312)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox1.TabIndex = 808
        Me.ComboBox1.Text = "ComboBox1"
        Me.ComboBox1.Visible = False
        '
        'BalloonTip1
        '
        Me.BalloonTip1.AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom
        Me.BalloonTip1.CaptionIcon = CType(resources.GetObject("BalloonTip1.CaptionIcon"), System.Drawing.Icon)
        '
        'EditProperty
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(776, 487)
        Me.Controls.Add(Me.PaneCaption2)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.Save_Button)
        Me.Controls.Add(Me.Panel3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "EditProperty"
        Me.Text = "Edit Property"
        Me.Panel3.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PaneCaption2 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents Close_Button As System.Windows.Forms.Button
    Friend WithEvents Save_Button As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents State As System.Windows.Forms.ComboBox
    Public WithEvents ZipCode As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents City As System.Windows.Forms.TextBox
    Public WithEvents Address2 As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Type As System.Windows.Forms.ComboBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Description As System.Windows.Forms.TextBox
    Public WithEvents Address As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Comments As System.Windows.Forms.TextBox
    Public WithEvents Label3_10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents PropertyName As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Manager As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents WorkPhone As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents FaxPhone As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
End Class
