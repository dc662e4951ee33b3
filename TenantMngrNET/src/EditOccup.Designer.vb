Partial Class EditOccup
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = _
        New System.ComponentModel.ComponentResourceManager(GetType(EditOccup))
        Me.SetButtonItem1(New DevComponents.DotNetBar.ButtonItem())
        Me.SetButtonItem2(New DevComponents.DotNetBar.ButtonItem())
        Me.SetButtonItem3(New DevComponents.DotNetBar.ButtonItem())
        Me.SetButtonItem4(New DevComponents.DotNetBar.ButtonItem())
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SetButton1(New System.Windows.Forms.Button())
        Me.DriverLic = New System.Windows.Forms.TextBox()
        Me.Auto1 = New System.Windows.Forms.TextBox()
        Me.Auto2 = New System.Windows.Forms.TextBox()
        Me.License1 = New System.Windows.Forms.TextBox()
        Me.License2 = New System.Windows.Forms.TextBox()
        Me.Notes = New System.Windows.Forms.TextBox()
        Me.Label1_28 = New System.Windows.Forms.Label()
        Me.Label1_16 = New System.Windows.Forms.Label()
        Me.Label3_4 = New System.Windows.Forms.Label()
        Me.Label3_3 = New System.Windows.Forms.Label()
        Me.Label1_24 = New System.Windows.Forms.Label()
        Me.SetCloseButton(New System.Windows.Forms.Button())
        Me.SetSaveButton(New System.Windows.Forms.Button())
        Me.SetBalloonTip1(New DevComponents.DotNetBar.BalloonTip())
        Me.SetEmpState(New System.Windows.Forms.ComboBox())
        Me.SetSsn(New DordeTia.Components.FunctionalityClass.MaskEdit())
        Me.SetHomePhone(New DordeTia.Components.FunctionalityClass.MaskEdit())
        Me.EmpCompany = New System.Windows.Forms.TextBox()
        Me.EmpZip = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.EmpCity = New System.Windows.Forms.TextBox()
        Me.EmpAddr1 = New System.Windows.Forms.TextBox()
        Me.SetCellPhone(New DordeTia.Components.FunctionalityClass.MaskEdit())
        Me.SetEmpWorkPhone(New DordeTia.Components.FunctionalityClass.MaskEdit())
        Me.LastName = New System.Windows.Forms.TextBox()
        Me.FirstName = New System.Windows.Forms.TextBox()
        Me.SetComboBox1(New System.Windows.Forms.ComboBox())
        Me.AltAddr2 = New System.Windows.Forms.TextBox()
        Me.AltZip = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.AltCity = New System.Windows.Forms.TextBox()
        Me.AltAddr1 = New System.Windows.Forms.TextBox()
        Me.SetComboBox2(New System.Windows.Forms.ComboBox())
        Me.SetComboBox3(New System.Windows.Forms.ComboBox())
        Me.SetComboBox4(New System.Windows.Forms.ComboBox())
        Me.SetComboBox5(New System.Windows.Forms.ComboBox())
        Me.SetComboBox6(New System.Windows.Forms.ComboBox())
        Me.SetComboBox7(New System.Windows.Forms.ComboBox())
        Me.SetComboBox8(New System.Windows.Forms.ComboBox())
        Me.SetListView1(New System.Windows.Forms.ListView())
        Me.SetColumnHeader1(New System.Windows.Forms.ColumnHeader())
        Me.SetColumnHeader2(New System.Windows.Forms.ColumnHeader())
        Me.SetColumnHeader3(New System.Windows.Forms.ColumnHeader())
        Me.SetColumnHeader4(New System.Windows.Forms.ColumnHeader())
        Me.SetColumnHeader5(New System.Windows.Forms.ColumnHeader())
        Me.SetButton2(New System.Windows.Forms.Button())
        Me.SetButton3(New System.Windows.Forms.Button())
        Me.SetCheckBox1(New System.Windows.Forms.CheckBox())
        Me.SetComboBox10(New System.Windows.Forms.ComboBox())
        Me.SetTextBox2(New System.Windows.Forms.TextBox())
        Me.SetTextBox1(New System.Windows.Forms.TextBox())
        Me.SetDateTimePicker5(New System.Windows.Forms.DateTimePicker())
        Me.SetComboBox11(New System.Windows.Forms.ComboBox())
        Me.SetDateTimePicker3(New System.Windows.Forms.DateTimePicker())
        Me.SetDateTimePicker4(New System.Windows.Forms.DateTimePicker())
        Me.SetDateTimePicker2(New System.Windows.Forms.DateTimePicker())
        Me.SetDateTimePicker1(New System.Windows.Forms.DateTimePicker())
        Me.SetComboBox9(New System.Windows.Forms.ComboBox())
        Me.Employ = New System.Windows.Forms.ComboBox()
        Me.SetTabItem1(New DevComponents.DotNetBar.TabItem(Me._components))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SetListView2(New System.Windows.Forms.ListView())
        Me.SetColumnHeader6(New System.Windows.Forms.ColumnHeader())
        Me.SetColumnHeader7(New System.Windows.Forms.ColumnHeader())
        Me.SetColumnHeader8(New System.Windows.Forms.ColumnHeader())
        Me.SetLinkLabel1(New System.Windows.Forms.LinkLabel())
        Me.Label1_32 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1_14 = New System.Windows.Forms.Label()
        Me.Label1_15 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1_2 = New System.Windows.Forms.Label()
        Me.SetTabItem2(New DevComponents.DotNetBar.TabItem(Me._components))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1_31 = New System.Windows.Forms.Label()
        Me.Label1_30 = New System.Windows.Forms.Label()
        Me.Label1_29 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.SetTabItem3(New DevComponents.DotNetBar.TabItem(Me._components))
        Me.SetTabItem4(New DevComponents.DotNetBar.TabItem(Me._components))
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1_27 = New System.Windows.Forms.Label()
        Me.Label1_26 = New System.Windows.Forms.Label()
        Me.Label1_25 = New System.Windows.Forms.Label()
        Me.Label1_22 = New System.Windows.Forms.Label()
        Me.Label1_21 = New System.Windows.Forms.Label()
        Me.Label1_20 = New System.Windows.Forms.Label()
        Me.Label1_12 = New System.Windows.Forms.Label()
        Me.SetTabControl1(New System.Windows.Forms.TabControl())
        Me.SetTabPage1(New System.Windows.Forms.TabPage())
        Me.SetTabPage5(New System.Windows.Forms.TabPage())
        Me.SetPanel2(New System.Windows.Forms.Panel())
        Me.SetComboBox13(New System.Windows.Forms.ComboBox())
        Me.SetLabel11(New System.Windows.Forms.Label())
        Me.SetLabel10(New System.Windows.Forms.Label())
        Me.SetLabel9(New System.Windows.Forms.Label())
        Me.SetLabel8(New System.Windows.Forms.Label())
        Me.SetLabel7(New System.Windows.Forms.Label())
        Me.SetLabel6(New System.Windows.Forms.Label())
        Me.SetLabel5(New System.Windows.Forms.Label())
        Me.SetLabel3(New System.Windows.Forms.Label())
        Me.SetLabel4(New System.Windows.Forms.Label())
        Me.SetLabel2(New System.Windows.Forms.Label())
        Me.SetComboBox12(New System.Windows.Forms.ComboBox())
        Me.SetLabel1(New System.Windows.Forms.Label())
        Me.SetLabel12(New System.Windows.Forms.Label())
        Me.SetTabPage2(New System.Windows.Forms.TabPage())
        Me.SetTabPage3(New System.Windows.Forms.TabPage())
        Me.SetTabPage6(New System.Windows.Forms.TabPage())
        Me.SetPanel3(New System.Windows.Forms.Panel())
        Me.Label2_1 = New System.Windows.Forms.Label()
        Me.SetTabPage4(New System.Windows.Forms.TabPage())
        Me.SetPanel1(New System.Windows.Forms.Panel())
        Me.SetGradientLabel1(New DordeTia.Components.AppearanceClass.GradientLabel())
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GetTabControl1().SuspendLayout()
        Me.GetTabPage1().SuspendLayout()
        Me.GetTabPage5().SuspendLayout()
        Me.GetPanel2().SuspendLayout()
        Me.GetTabPage2().SuspendLayout()
        Me.GetTabPage3().SuspendLayout()
        Me.GetTabPage6().SuspendLayout()
        Me.GetPanel3().SuspendLayout()
        Me.GetTabPage4().SuspendLayout()
        Me.GetPanel1().SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonItem1
        '
        Me.GetButtonItem1().ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.GetButtonItem1().Name = "IE"
        Me.GetButtonItem1().Text = "..."
        '
        'ButtonItem2
        '
        Me.GetButtonItem2().ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.GetButtonItem2().Name = "NE"
        Me.GetButtonItem2().Text = "..."
        '
        'ButtonItem3
        '
        Me.GetButtonItem3().ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.GetButtonItem3().Name = "PE"
        Me.GetButtonItem3().Text = "..."
        '
        'ButtonItem4
        '
        Me.GetButtonItem4().ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.GetButtonItem4().Name = "RE"
        Me.GetButtonItem4().Text = "..."
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.GetButton1())
        Me.Panel3.Controls.Add(Me.DriverLic)
        Me.Panel3.Controls.Add(Me.Auto1)
        Me.Panel3.Controls.Add(Me.Auto2)
        Me.Panel3.Controls.Add(Me.License1)
        Me.Panel3.Controls.Add(Me.License2)
        Me.Panel3.Controls.Add(Me.Notes)
        Me.Panel3.Controls.Add(Me.Label1_28)
        Me.Panel3.Controls.Add(Me.Label1_16)
        Me.Panel3.Controls.Add(Me.Label3_4)
        Me.Panel3.Controls.Add(Me.Label3_3)
        Me.Panel3.Controls.Add(Me.Label1_24)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel3.Size = New System.Drawing.Size(760, 407)
        Me.Panel3.TabIndex = 76
        Me.Panel3.Text = "Notes"
        '
        'Button1
        '
        Me.GetButton1().AutoEllipsis = True
        Me.GetButton1().FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GetButton1().Location = New System.Drawing.Point(39, 367)
        Me.GetButton1().Name = "Button1"
        Me.GetButton1().Size = New System.Drawing.Size(105, 21)
        Me.GetButton1().TabIndex = 207
        Me.GetButton1().Text = "Remove special field"
        Me.GetButton1().UseVisualStyleBackColor = True
        '
        'DriverLic
        '
        Me.DriverLic.AcceptsReturn = True
        Me.DriverLic.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.DriverLic, "Driver's License #")
        Me.GetBalloonTip1().SetBalloonText(Me.DriverLic, "Enter the occupant's driver's license number and state of registration.")
        Me.DriverLic.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DriverLic.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverLic.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DriverLic.Location = New System.Drawing.Point(154, 83)
        Me.DriverLic.MaxLength = 25
        Me.DriverLic.Name = "DriverLic"
        Me.DriverLic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DriverLic.Size = New System.Drawing.Size(172, 20)
        Me.DriverLic.TabIndex = 205
        '
        'Auto1
        '
        Me.Auto1.AcceptsReturn = True
        Me.Auto1.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.Auto1, "Car")
        Me.GetBalloonTip1().SetBalloonText(Me.Auto1, "Enter the make and model of each car brought by this occupant. If they don't have" & _
                " a car, leave these fields blank.")
        Me.Auto1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Auto1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Auto1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Auto1.Location = New System.Drawing.Point(154, 18)
        Me.Auto1.MaxLength = 40
        Me.Auto1.Name = "Auto1"
        Me.Auto1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Auto1.Size = New System.Drawing.Size(153, 20)
        Me.Auto1.TabIndex = 201
        '
        'Auto2
        '
        Me.Auto2.AcceptsReturn = True
        Me.Auto2.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.Auto2, "Car")
        Me.GetBalloonTip1().SetBalloonText(Me.Auto2, "Enter the make and model of each car brought by this occupant. If they don't have" & _
                " a car, leave these fields blank.")
        Me.Auto2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Auto2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Auto2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Auto2.Location = New System.Drawing.Point(154, 46)
        Me.Auto2.MaxLength = 40
        Me.Auto2.Name = "Auto2"
        Me.Auto2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Auto2.Size = New System.Drawing.Size(153, 20)
        Me.Auto2.TabIndex = 203
        '
        'License1
        '
        Me.License1.AcceptsReturn = True
        Me.License1.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.License1, "License Plate")
        Me.GetBalloonTip1().SetBalloonText(Me.License1, "Enter the license number and state of the car here.")
        Me.License1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.License1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.License1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.License1.Location = New System.Drawing.Point(317, 18)
        Me.License1.MaxLength = 10
        Me.License1.Name = "License1"
        Me.License1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.License1.Size = New System.Drawing.Size(68, 20)
        Me.License1.TabIndex = 202
        '
        'License2
        '
        Me.License2.AcceptsReturn = True
        Me.License2.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.License2, "License Plate")
        Me.GetBalloonTip1().SetBalloonText(Me.License2, "Enter the license number and state of the car here.")
        Me.License2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.License2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.License2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.License2.Location = New System.Drawing.Point(317, 46)
        Me.License2.MaxLength = 10
        Me.License2.Name = "License2"
        Me.License2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.License2.Size = New System.Drawing.Size(68, 20)
        Me.License2.TabIndex = 204
        '
        'Notes
        '
        Me.Notes.AcceptsReturn = True
        Me.Notes.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.Notes, "Notes")
        Me.GetBalloonTip1().SetBalloonText(Me.Notes, "Enter general comments about the occupant here.")
        Me.Notes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Notes.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Notes.Location = New System.Drawing.Point(154, 157)
        Me.Notes.MaxLength = 2000
        Me.Notes.Multiline = True
        Me.Notes.Name = "Notes"
        Me.Notes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Notes.Size = New System.Drawing.Size(559, 231)
        Me.Notes.TabIndex = 206
        '
        'Label1_28
        '
        Me.Label1_28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_28.Location = New System.Drawing.Point(10, 83)
        Me.Label1_28.Name = "Label1_28"
        Me.Label1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_28.Size = New System.Drawing.Size(134, 20)
        Me.Label1_28.TabIndex = 118
        Me.Label1_28.Text = "Driver's Lic/State:"
        Me.Label1_28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_16
        '
        Me.Label1_16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_16.Location = New System.Drawing.Point(19, 18)
        Me.Label1_16.Name = "Label1_16"
        Me.Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_16.Size = New System.Drawing.Size(125, 20)
        Me.Label1_16.TabIndex = 89
        Me.Label1_16.Text = "Automobile/Plate/State:"
        Me.Label1_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3_4
        '
        Me.Label3_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_4.Location = New System.Drawing.Point(307, 18)
        Me.Label3_4.Name = "Label3_4"
        Me.Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_4.Size = New System.Drawing.Size(11, 20)
        Me.Label3_4.TabIndex = 88
        Me.Label3_4.Text = "/"
        Me.Label3_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3_3
        '
        Me.Label3_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_3.Location = New System.Drawing.Point(307, 46)
        Me.Label3_3.Name = "Label3_3"
        Me.Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_3.Size = New System.Drawing.Size(11, 20)
        Me.Label3_3.TabIndex = 87
        Me.Label3_3.Text = "/"
        Me.Label3_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_24
        '
        Me.Label1_24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_24.Location = New System.Drawing.Point(67, 157)
        Me.Label1_24.Name = "Label1_24"
        Me.Label1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_24.Size = New System.Drawing.Size(77, 20)
        Me.Label1_24.TabIndex = 76
        Me.Label1_24.Text = "General Notes:"
        Me.Label1_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CloseButton
        '
        Me.GetCloseButton().Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetCloseButton(), "Cancel")
        Me.GetBalloonTip1().SetBalloonText(Me.GetCloseButton(), "Don't save any changes")
        Me.GetCloseButton().DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.GetCloseButton().ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GetCloseButton().Location = New System.Drawing.Point(683, 496)
        Me.GetCloseButton().Name = "Cancel_Button"
        Me.GetCloseButton().Size = New System.Drawing.Size(120, 28)
        Me.GetCloseButton().TabIndex = 67
        Me.GetCloseButton().Text = "Cancel"
        Me.GetCloseButton().UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.GetSaveButton().Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetSaveButton(), "Cash and Deposits")
        Me.GetBalloonTip1().SetBalloonText(Me.GetSaveButton(), "Enter the initial cash and security deposits to bring charges to $0.00 when the o" & _
                "ccupant moves in.")
        Me.GetSaveButton().ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GetSaveButton().Location = New System.Drawing.Point(557, 496)
        Me.GetSaveButton().Name = "gotoEditWnd"
        Me.GetSaveButton().Size = New System.Drawing.Size(120, 28)
        Me.GetSaveButton().TabIndex = 68
        Me.GetSaveButton().Text = "Copy from App"
        Me.GetSaveButton().UseVisualStyleBackColor = True
        '
        'EmpState
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetEmpState(), "Accomodations")
        Me.GetBalloonTip1().SetBalloonText(Me.GetEmpState(), "Applies to")
        Me.GetEmpState().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetEmpState().DropDownWidth = 86
        Me.GetEmpState().Location = New System.Drawing.Point(155, 273)
        Me.GetEmpState().Name = "Accomodate"
        Me.GetEmpState().Size = New System.Drawing.Size(86, 22)
        Me.GetEmpState().TabIndex = 158
        '
        'Ssn
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetSsn(), "Home Phone #")
        Me.GetBalloonTip1().SetBalloonText(Me.GetSsn(), "The occupant's home phone number")
        Me.GetSsn().Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSsn().Location = New System.Drawing.Point(154, 46)
        Me.GetSsn().MaskFormat = "(###) ###-####"
        Me.GetSsn().MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.SSN
        Me.GetSsn().MaxLength = 9
        Me.GetSsn().Name = "HPhone"
        Me.GetSsn().PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.GetSsn().Size = New System.Drawing.Size(124, 20)
        Me.GetSsn().TabIndex = 3
        Me.GetSsn().UseValidation = True
        '
        'HomePhone
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetHomePhone(), "Business Phone #")
        Me.GetBalloonTip1().SetBalloonText(Me.GetHomePhone(), "The occupant's business phone number")
        Me.GetHomePhone().Location = New System.Drawing.Point(155, 98)
        Me.GetHomePhone().MaskFormat = "(###) ###-####"
        Me.GetHomePhone().MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Phone
        Me.GetHomePhone().MaxLength = 12
        Me.GetHomePhone().Name = "BPhone"
        Me.GetHomePhone().Size = New System.Drawing.Size(124, 20)
        Me.GetHomePhone().TabIndex = 4
        Me.GetHomePhone().UseValidation = True
        '
        'EmpCompany
        '
        Me.EmpCompany.AcceptsReturn = True
        Me.EmpCompany.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.EmpCompany, "Company Name")
        Me.GetBalloonTip1().SetBalloonText(Me.EmpCompany, "The occupant's employer")
        Me.EmpCompany.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EmpCompany.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpCompany.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EmpCompany.Location = New System.Drawing.Point(155, 190)
        Me.EmpCompany.MaxLength = 30
        Me.EmpCompany.Name = "EmpCompany"
        Me.EmpCompany.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmpCompany.Size = New System.Drawing.Size(183, 20)
        Me.EmpCompany.TabIndex = 6
        '
        'EmpZip
        '
        Me.EmpZip.AcceptsReturn = True
        Me.EmpZip.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.EmpZip, "Zip Code")
        Me.GetBalloonTip1().SetBalloonText(Me.EmpZip, "The employer's ZIP code")
        Me.EmpZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EmpZip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EmpZip.Location = New System.Drawing.Point(155, 301)
        Me.EmpZip.MaskFormat = "00000-0000"
        Me.EmpZip.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.ZipCode
        Me.EmpZip.MaxLength = 12
        Me.EmpZip.Name = "EmpZip"
        Me.EmpZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmpZip.Size = New System.Drawing.Size(78, 20)
        Me.EmpZip.TabIndex = 10
        Me.EmpZip.UseValidation = True
        '
        'EmpCity
        '
        Me.EmpCity.AcceptsReturn = True
        Me.EmpCity.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.EmpCity, "City")
        Me.GetBalloonTip1().SetBalloonText(Me.EmpCity, "The employer's city")
        Me.EmpCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EmpCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EmpCity.Location = New System.Drawing.Point(155, 246)
        Me.EmpCity.MaxLength = 30
        Me.EmpCity.Name = "EmpCity"
        Me.EmpCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmpCity.Size = New System.Drawing.Size(183, 20)
        Me.EmpCity.TabIndex = 8
        '
        'EmpAddr1
        '
        Me.EmpAddr1.AcceptsReturn = True
        Me.EmpAddr1.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.EmpAddr1, "Employer Address")
        Me.GetBalloonTip1().SetBalloonText(Me.EmpAddr1, "The employer's street address")
        Me.EmpAddr1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EmpAddr1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpAddr1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EmpAddr1.Location = New System.Drawing.Point(155, 218)
        Me.EmpAddr1.MaxLength = 35
        Me.EmpAddr1.Name = "EmpAddr1"
        Me.EmpAddr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmpAddr1.Size = New System.Drawing.Size(183, 20)
        Me.EmpAddr1.TabIndex = 7
        '
        'CellPhone
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetCellPhone(), "Social Security #")
        Me.GetBalloonTip1().SetBalloonText(Me.GetCellPhone(), "The occupant's Social Security number")
        Me.GetCellPhone().Location = New System.Drawing.Point(155, 126)
        Me.GetCellPhone().MaskFormat = "###-##-####"
        Me.GetCellPhone().MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.SSN
        Me.GetCellPhone().MaxLength = 12
        Me.GetCellPhone().Name = "SSN"
        Me.GetCellPhone().Size = New System.Drawing.Size(124, 20)
        Me.GetCellPhone().TabIndex = 5
        Me.GetCellPhone().UseValidation = True
        '
        'EmpWorkPhone
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetEmpWorkPhone(), "Fax #")
        Me.GetBalloonTip1().SetBalloonText(Me.GetEmpWorkPhone(), "The occupant's work fax number")
        Me.GetEmpWorkPhone().Location = New System.Drawing.Point(155, 338)
        Me.GetEmpWorkPhone().MaskFormat = "(###) ###-####"
        Me.GetEmpWorkPhone().MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Phone
        Me.GetEmpWorkPhone().MaxLength = 11
        Me.GetEmpWorkPhone().Name = "FaxNum"
        Me.GetEmpWorkPhone().Size = New System.Drawing.Size(153, 20)
        Me.GetEmpWorkPhone().TabIndex = 11
        Me.GetEmpWorkPhone().UseValidation = True
        '
        'LastName
        '
        Me.LastName.AcceptsReturn = True
        Me.LastName.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.LastName, "Last Name")
        Me.GetBalloonTip1().SetBalloonText(Me.LastName, "Occupant's last name")
        Me.LastName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LastName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LastName.Location = New System.Drawing.Point(259, 18)
        Me.LastName.MaxLength = 20
        Me.LastName.Name = "LastName"
        Me.LastName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LastName.Size = New System.Drawing.Size(154, 20)
        Me.LastName.TabIndex = 2
        '
        'FirstName
        '
        Me.FirstName.AcceptsReturn = True
        Me.FirstName.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.FirstName, "First Name")
        Me.GetBalloonTip1().SetBalloonText(Me.FirstName, "Occupant's first name")
        Me.FirstName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FirstName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FirstName.Location = New System.Drawing.Point(154, 18)
        Me.FirstName.MaxLength = 10
        Me.FirstName.Name = "FirstName"
        Me.FirstName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstName.Size = New System.Drawing.Size(96, 20)
        Me.FirstName.TabIndex = 1
        '
        'ComboBox1
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetComboBox1(), "Occupant Type")
        Me.GetBalloonTip1().SetBalloonText(Me.GetComboBox1(), "The type of occupant")
        Me.GetComboBox1().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox1().DropDownWidth = 86
        Me.GetComboBox1().FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GetComboBox1().Location = New System.Drawing.Point(154, 102)
        Me.GetComboBox1().Name = "OccupantType"
        Me.GetComboBox1().Size = New System.Drawing.Size(86, 22)
        Me.GetComboBox1().TabIndex = 159
        '
        'AltAddr2
        '
        Me.AltAddr2.AcceptsReturn = True
        Me.AltAddr2.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.AltAddr2, "Alternate Address, Line 2")
        Me.GetBalloonTip1().SetBalloonText(Me.AltAddr2, "The second line of the occupant's alternate address")
        Me.AltAddr2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AltAddr2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltAddr2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AltAddr2.Location = New System.Drawing.Point(154, 46)
        Me.AltAddr2.MaxLength = 35
        Me.AltAddr2.Name = "AltAddr2"
        Me.AltAddr2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltAddr2.Size = New System.Drawing.Size(183, 20)
        Me.AltAddr2.TabIndex = 102
        '
        'AltZip
        '
        Me.AltZip.AcceptsReturn = True
        Me.AltZip.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.AltZip, "Zip Code")
        Me.GetBalloonTip1().SetBalloonText(Me.AltZip, "The occupant's alternate ZIP code")
        Me.AltZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AltZip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AltZip.Location = New System.Drawing.Point(154, 129)
        Me.AltZip.MaskFormat = "00000-0000"
        Me.AltZip.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.ZipCode
        Me.AltZip.MaxLength = 12
        Me.AltZip.Name = "AltZip"
        Me.AltZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltZip.Size = New System.Drawing.Size(78, 20)
        Me.AltZip.TabIndex = 105
        Me.AltZip.UseValidation = True
        '
        'AltCity
        '
        Me.AltCity.AcceptsReturn = True
        Me.AltCity.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.AltCity, "City")
        Me.GetBalloonTip1().SetBalloonText(Me.AltCity, "The occupant's alternate city.")
        Me.AltCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AltCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AltCity.Location = New System.Drawing.Point(154, 74)
        Me.AltCity.MaxLength = 30
        Me.AltCity.Name = "AltCity"
        Me.AltCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltCity.Size = New System.Drawing.Size(183, 20)
        Me.AltCity.TabIndex = 103
        '
        'AltAddr1
        '
        Me.AltAddr1.AcceptsReturn = True
        Me.AltAddr1.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip1().SetBalloonCaption(Me.AltAddr1, "Alternate Address, Line 1")
        Me.GetBalloonTip1().SetBalloonText(Me.AltAddr1, "The first line of the occupant's alternate address")
        Me.AltAddr1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AltAddr1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltAddr1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AltAddr1.Location = New System.Drawing.Point(154, 18)
        Me.AltAddr1.MaxLength = 35
        Me.AltAddr1.Name = "AltAddr1"
        Me.AltAddr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltAddr1.Size = New System.Drawing.Size(183, 20)
        Me.AltAddr1.TabIndex = 101
        '
        'ComboBox2
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetComboBox2(), "City and State")
        Me.GetBalloonTip1().SetBalloonText(Me.GetComboBox2(), "The city of the apartment to which the occupant is moving")
        Me.GetComboBox2().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox2().DropDownWidth = 220
        Me.GetComboBox2().FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GetComboBox2().Location = New System.Drawing.Point(154, 194)
        Me.GetComboBox2().Name = "City"
        Me.GetComboBox2().Size = New System.Drawing.Size(220, 22)
        Me.GetComboBox2().TabIndex = 314
        '
        'ComboBox3
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetComboBox3(), "City and State")
        Me.GetBalloonTip1().SetBalloonText(Me.GetComboBox3(), "The city of the apartment to which the occupant is moving")
        Me.GetComboBox3().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox3().DropDownWidth = 220
        Me.GetComboBox3().FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GetComboBox3().Location = New System.Drawing.Point(154, 166)
        Me.GetComboBox3().Name = "State"
        Me.GetComboBox3().Size = New System.Drawing.Size(220, 22)
        Me.GetComboBox3().TabIndex = 313
        '
        'ComboBox4
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetComboBox4(), "Bedrooms")
        Me.GetBalloonTip1().SetBalloonText(Me.GetComboBox4(), "The bedroom style in the apartment which this occupant will live")
        Me.GetComboBox4().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox4().DropDownWidth = 220
        Me.GetComboBox4().FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GetComboBox4().Location = New System.Drawing.Point(154, 138)
        Me.GetComboBox4().Name = "Bedrooms"
        Me.GetComboBox4().Size = New System.Drawing.Size(220, 22)
        Me.GetComboBox4().TabIndex = 312
        '
        'ComboBox5
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetComboBox5(), "Bathrooms")
        Me.GetBalloonTip1().SetBalloonText(Me.GetComboBox5(), "The bathroom style in the apartment which this occupant will live")
        Me.GetComboBox5().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox5().DropDownWidth = 220
        Me.GetComboBox5().FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GetComboBox5().Location = New System.Drawing.Point(154, 111)
        Me.GetComboBox5().Name = "Bathrooms"
        Me.GetComboBox5().Size = New System.Drawing.Size(220, 22)
        Me.GetComboBox5().TabIndex = 311
        '
        'ComboBox6
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetComboBox6(), "Parking")
        Me.GetBalloonTip1().SetBalloonText(Me.GetComboBox6(), "Whether or not the occupant has parking")
        Me.GetComboBox6().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox6().DropDownWidth = 220
        Me.GetComboBox6().FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GetComboBox6().Location = New System.Drawing.Point(154, 83)
        Me.GetComboBox6().Name = "Parking"
        Me.GetComboBox6().Size = New System.Drawing.Size(220, 22)
        Me.GetComboBox6().TabIndex = 310
        '
        'ComboBox7
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetComboBox7(), "Laundry")
        Me.GetBalloonTip1().SetBalloonText(Me.GetComboBox7(), "Whether or not the occupant is permitted to have access to laundry machines")
        Me.GetComboBox7().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox7().DropDownWidth = 220
        Me.GetComboBox7().FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GetComboBox7().Location = New System.Drawing.Point(154, 55)
        Me.GetComboBox7().Name = "Laundry"
        Me.GetComboBox7().Size = New System.Drawing.Size(220, 22)
        Me.GetComboBox7().TabIndex = 309
        '
        'ComboBox8
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetComboBox8(), "Rooftop")
        Me.GetBalloonTip1().SetBalloonText(Me.GetComboBox8(), "Whether or not the occupant has roof-top access")
        Me.GetComboBox8().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox8().DropDownWidth = 220
        Me.GetComboBox8().FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GetComboBox8().Location = New System.Drawing.Point(154, 18)
        Me.GetComboBox8().Name = "Rooftop"
        Me.GetComboBox8().Size = New System.Drawing.Size(220, 22)
        Me.GetComboBox8().TabIndex = 308
        '
        'ListView1
        '
        Me.GetListView1().Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetListView1(), "Incomes")
        Me.GetBalloonTip1().SetBalloonText(Me.GetListView1(), "A list of the people who are making a commitment to live together in this apartmen" & _
                "t")
        Me.GetListView1().Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.GetColumnHeader1(), Me.GetColumnHeader2(), Me.GetColumnHeader3(), Me.GetColumnHeader4(), Me.GetColumnHeader5()})
        Me.GetListView1().FullRowSelect = True
        Me.GetListView1().GridLines = True
        Me.GetListView1().HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.GetListView1().Location = New System.Drawing.Point(128, 21)
        Me.GetListView1().MultiSelect = False
        Me.GetListView1().Name = "OccupantsListView"
        Me.GetListView1().Size = New System.Drawing.Size(509, 314)
        Me.GetListView1().TabIndex = 34
        Me.GetListView1().UseCompatibleStateImageBehavior = False
        Me.GetListView1().View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.GetColumnHeader1().Text = "Type"
        Me.GetColumnHeader1().Width = 75
        '
        'ColumnHeader2
        '
        Me.GetColumnHeader2().Text = "Name"
        Me.GetColumnHeader2().Width = 131
        '
        'ColumnHeader3
        '
        Me.GetColumnHeader3().Text = "Home Ph #"
        Me.GetColumnHeader3().Width = 70
        '
        'ColumnHeader4
        '
        Me.GetColumnHeader4().Text = "SSN #"
        Me.GetColumnHeader4().Width = 68
        '
        'ColumnHeader5
        '
        Me.GetColumnHeader5().Text = "Enrolled?"
        Me.GetColumnHeader5().Width = 70
        '
        'Button2
        '
        Me.GetButton2().Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetButton2(), "Add Occupant")
        Me.GetBalloonTip1().SetBalloonText(Me.GetButton2(), "Add an occupant who is committing to live in the apartment currently being leased" & _
                ".")
        Me.GetButton2().ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GetButton2().Location = New System.Drawing.Point(271, 496)
        Me.GetButton2().Name = "RemoveOccup"
        Me.GetButton2().Size = New System.Drawing.Size(120, 28)
        Me.GetButton2().TabIndex = 816
        Me.GetButton2().Text = "Remove Occupant"
        Me.GetButton2().UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.GetButton3().Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetButton3(), "Add Occupant")
        Me.GetBalloonTip1().SetBalloonText(Me.GetButton3(), "Add an occupant who is committing to live in the apartment currently being leased" & _
                ".")
        Me.GetButton3().ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GetButton3().Location = New System.Drawing.Point(397, 496)
        Me.GetButton3().Name = "AddOccup"
        Me.GetButton3().Size = New System.Drawing.Size(120, 28)
        Me.GetButton3().TabIndex = 817
        Me.GetButton3().Text = "Add Occupant"
        Me.GetButton3().UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.GetCheckBox1().AutoSize = True
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetCheckBox1(), "Automatically run from calcs")
        Me.GetBalloonTip1().SetBalloonText(Me.GetCheckBox1(), "If this option is checked, TenantMngr.NET will automatically calculate $0 start cha" & _
                "rges in today's rent with a deposit due")
        Me.GetCheckBox1().Checked = True
        Me.GetCheckBox1().CheckState = System.Windows.Forms.CheckState.Checked
        Me.GetCheckBox1().Location = New System.Drawing.Point(155, 72)
        Me.GetCheckBox1().Name = "AutoRunChk"
        Me.GetCheckBox1().Size = New System.Drawing.Size(166, 18)
        Me.GetCheckBox1().TabIndex = 161
        Me.GetCheckBox1().Text = "Automatically run from calcs"
        Me.GetCheckBox1().UseVisualStyleBackColor = True
        '
        'ComboBox10
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetComboBox10(), "Type")
        Me.GetBalloonTip1().SetBalloonText(Me.GetComboBox10(), "The type of rent the occupant will be paying")
        Me.GetComboBox10().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox10().Enabled = False
        Me.GetComboBox10().FormattingEnabled = True
        Me.GetComboBox10().Location = New System.Drawing.Point(124, 37)
        Me.GetComboBox10().Name = "RentType"
        Me.GetComboBox10().Size = New System.Drawing.Size(458, 21)
        Me.GetComboBox10().TabIndex = 128
        '
        'TextBox2
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetTextBox2(), "Security Notes")
        Me.GetBalloonTip1().SetBalloonText(Me.GetTextBox2(), "The amount of rent per month")
        Me.GetTextBox2().Location = New System.Drawing.Point(124, 316)
        Me.GetTextBox2().MaxLength = 10
        Me.GetTextBox2().Name = "AppRent"
        Me.GetTextBox2().Size = New System.Drawing.Size(96, 20)
        Me.GetTextBox2().TabIndex = 126
        '
        'TextBox1
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetTextBox1(), "Deposit Due")
        Me.GetBalloonTip1().SetBalloonText(Me.GetTextBox1(), "The amount of the security deposit")
        Me.GetTextBox1().Location = New System.Drawing.Point(124, 290)
        Me.GetTextBox1().MaxLength = 30
        Me.GetTextBox1().Name = "AppDeposit"
        Me.GetTextBox1().Size = New System.Drawing.Size(184, 20)
        Me.GetTextBox1().TabIndex = 124
        '
        'DateTimePicker5
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetDateTimePicker5(), "Rent Balance")
        Me.GetBalloonTip1().SetBalloonText(Me.GetDateTimePicker5(), "The period of the lease")
        Me.GetDateTimePicker5().Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.GetDateTimePicker5().Location = New System.Drawing.Point(124, 104)
        Me.GetDateTimePicker5().Name = "AppPeriod"
        Me.GetDateTimePicker5().Size = New System.Drawing.Size(109, 20)
        Me.GetDateTimePicker5().TabIndex = 121
        '
        'ComboBox11
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetComboBox11(), "Commitment")
        Me.GetBalloonTip1().SetBalloonText(Me.GetComboBox11(), "Select the commitment type to be placed as an initial charge for this occupant.")
        Me.GetComboBox11().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox11().FormattingEnabled = True
        Me.GetComboBox11().Location = New System.Drawing.Point(124, 156)
        Me.GetComboBox11().Name = "CommType"
        Me.GetComboBox11().Size = New System.Drawing.Size(110, 21)
        Me.GetComboBox11().TabIndex = 108
        '
        'DateTimePicker3
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetDateTimePicker3(), "Date Applied")
        Me.GetBalloonTip1().SetBalloonText(Me.GetDateTimePicker3(), "When the occcupant actually filled out the application")
        Me.GetDateTimePicker3().Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.GetDateTimePicker3().Location = New System.Drawing.Point(124, 209)
        Me.GetDateTimePicker3().Name = "DateApplied"
        Me.GetDateTimePicker3().Size = New System.Drawing.Size(109, 20)
        Me.GetDateTimePicker3().TabIndex = 107
        '
        'DateTimePicker4
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetDateTimePicker4(), "Response Due")
        Me.GetBalloonTip1().SetBalloonText(Me.GetDateTimePicker4(), "Select the commitment type to be placed as an initial charge for this occupant.")
        Me.GetDateTimePicker4().Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.GetDateTimePicker4().Location = New System.Drawing.Point(124, 130)
        Me.GetDateTimePicker4().Name = "ResponseDate"
        Me.GetDateTimePicker4().Size = New System.Drawing.Size(109, 20)
        Me.GetDateTimePicker4().TabIndex = 105
        '
        'DateTimePicker2
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetDateTimePicker2(), "Next Month")
        Me.GetBalloonTip1().SetBalloonText(Me.GetDateTimePicker2(), "TenantMngr.NET will automatically set this date to the second month from today if" & _
                " you check the ""Automatically run from calcs"" box")
        Me.GetDateTimePicker2().Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.GetDateTimePicker2().Location = New System.Drawing.Point(124, 236)
        Me.GetDateTimePicker2().Name = "NextDue"
        Me.GetDateTimePicker2().Size = New System.Drawing.Size(109, 20)
        Me.GetDateTimePicker2().TabIndex = 103
        '
        'DateTimePicker1
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetDateTimePicker1(), "Date of Birth")
        Me.GetBalloonTip1().SetBalloonText(Me.GetDateTimePicker1(), "The date of birth of the occuupant")
        Me.GetDateTimePicker1().Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.GetDateTimePicker1().Location = New System.Drawing.Point(124, 183)
        Me.GetDateTimePicker1().Name = "DoB"
        Me.GetDateTimePicker1().Size = New System.Drawing.Size(109, 20)
        Me.GetDateTimePicker1().TabIndex = 101
        '
        'ComboBox9
        '
        Me.GetBalloonTip1().SetBalloonCaption(Me.GetComboBox9(), "Lead Sig")
        Me.GetBalloonTip1().SetBalloonText(Me.GetComboBox9(), "The guarantor status of the occupant.")
        Me.GetComboBox9().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox9().Enabled = False
        Me.GetComboBox9().FormattingEnabled = True
        Me.GetComboBox9().Location = New System.Drawing.Point(124, 10)
        Me.GetComboBox9().Name = "GuarantorCode"
        Me.GetComboBox9().Size = New System.Drawing.Size(458, 21)
        Me.GetComboBox9().TabIndex = 2
        '
        'TabItem1
        '
        Me.GetTabItem1().AttachedControl = Me.Panel1
        Me.GetTabItem1().Name = "oeclPages"
        Me.GetTabItem1().Text = "Contact"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.GetCheckBox1())
        Me.Panel1.Controls.Add(Me.GetListView2())
        Me.Panel1.Controls.Add(Me.GetLinkLabel1())
        Me.Panel1.Controls.Add(Me.GetEmpState())
        Me.Panel1.Controls.Add(Me.GetSsn())
        Me.Panel1.Controls.Add(Me.Label1_32)
        Me.Panel1.Controls.Add(Me.GetHomePhone())
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.EmpCompany)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.EmpZip)
        Me.Panel1.Controls.Add(Me.EmpCity)
        Me.Panel1.Controls.Add(Me.EmpAddr1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.GetCellPhone())
        Me.Panel1.Controls.Add(Me.GetEmpWorkPhone())
        Me.Panel1.Controls.Add(Me.LastName)
        Me.Panel1.Controls.Add(Me.FirstName)
        Me.Panel1.Controls.Add(Me.Label1_14)
        Me.Panel1.Controls.Add(Me.Label1_15)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1_2)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel1.Size = New System.Drawing.Size(760, 407)
        Me.Panel1.TabIndex = 810
        Me.Panel1.Text = "Panel5"
        '
        'ListView2
        '
        Me.GetListView2().Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.GetColumnHeader6(), Me.GetColumnHeader7(), Me.GetColumnHeader8()})
        Me.GetListView2().Location = New System.Drawing.Point(452, 46)
        Me.GetListView2().Name = "NoIncomeList"
        Me.GetListView2().Size = New System.Drawing.Size(269, 95)
        Me.GetListView2().TabIndex = 160
        Me.GetListView2().UseCompatibleStateImageBehavior = False
        Me.GetListView2().View = System.Windows.Forms.View.Details
        Me.GetListView2().Visible = False
        '
        'ColumnHeader6
        '
        Me.GetColumnHeader6().Width = 149
        '
        'ColumnHeader7
        '
        Me.GetColumnHeader7().Width = 131
        '
        'LinkLabel1
        '
        Me.GetLinkLabel1().AutoSize = True
        Me.GetLinkLabel1().Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLinkLabel1().LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.GetLinkLabel1().Location = New System.Drawing.Point(462, 24)
        Me.GetLinkLabel1().Name = "linkIncomes"
        Me.GetLinkLabel1().Size = New System.Drawing.Size(137, 14)
        Me.GetLinkLabel1().TabIndex = 159
        Me.GetLinkLabel1().TabStop = True
        Me.GetLinkLabel1().Text = "Applies to the following:"
        '
        'Label1_32
        '
        Me.Label1_32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_32.Location = New System.Drawing.Point(-6, 46)
        Me.Label1_32.Name = "Label1_32"
        Me.Label1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_32.Size = New System.Drawing.Size(151, 20)
        Me.Label1_32.TabIndex = 157
        Me.Label1_32.Text = "Personal Information:"
        Me.Label1_32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(39, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(106, 19)
        Me.Label4.TabIndex = 154
        Me.Label4.Text = "Business Ph #:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(39, 190)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(107, 20)
        Me.Label10.TabIndex = 152
        Me.Label10.Text = "Employer:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(20, 162)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(231, 20)
        Me.Label9.TabIndex = 151
        Me.Label9.Text = "Employment Information:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(39, 218)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(107, 19)
        Me.Label3.TabIndex = 146
        Me.Label3.Text = "Employer Address:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(49, 273)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(97, 20)
        Me.Label6.TabIndex = 145
        Me.Label6.Text = "Employer State:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(68, 301)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(78, 20)
        Me.Label7.TabIndex = 144
        Me.Label7.Text = "Employer ZIP:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(30, 246)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(116, 19)
        Me.Label8.TabIndex = 143
        Me.Label8.Text = "Employer City/State:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_14
        '
        Me.Label1_14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_14.Location = New System.Drawing.Point(39, 338)
        Me.Label1_14.Name = "Label1_14"
        Me.Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_14.Size = New System.Drawing.Size(106, 19)
        Me.Label1_14.TabIndex = 92
        Me.Label1_14.Text = "Fax Num:"
        Me.Label1_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_15
        '
        Me.Label1_15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_15.Location = New System.Drawing.Point(39, 126)
        Me.Label1_15.Name = "Label1_15"
        Me.Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_15.Size = New System.Drawing.Size(106, 19)
        Me.Label1_15.TabIndex = 91
        Me.Label1_15.Text = "Social Security #:"
        Me.Label1_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(250, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(10, 20)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "/"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_2
        '
        Me.Label1_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_2.Location = New System.Drawing.Point(30, 18)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_2.Size = New System.Drawing.Size(115, 20)
        Me.Label1_2.TabIndex = 64
        Me.Label1_2.Text = "Personal Information:"
        Me.Label1_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabItem2
        '
        Me.GetTabItem2().AttachedControl = Me.Panel2
        Me.GetTabItem2().Name = "oeclContact"
        Me.GetTabItem2().Text = "Alt. Contact"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.GetComboBox1())
        Me.Panel2.Controls.Add(Me.AltAddr2)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.AltZip)
        Me.Panel2.Controls.Add(Me.AltCity)
        Me.Panel2.Controls.Add(Me.AltAddr1)
        Me.Panel2.Controls.Add(Me.Label1_31)
        Me.Panel2.Controls.Add(Me.Label1_30)
        Me.Panel2.Controls.Add(Me.Label1_29)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel2.Size = New System.Drawing.Size(760, 407)
        Me.Panel2.TabIndex = 811
        Me.Panel2.Text = "Panel5"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(38, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(107, 20)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "Additional Address:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_31
        '
        Me.Label1_31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_31.Location = New System.Drawing.Point(38, 18)
        Me.Label1_31.Name = "Label1_31"
        Me.Label1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_31.Size = New System.Drawing.Size(107, 20)
        Me.Label1_31.TabIndex = 127
        Me.Label1_31.Text = "Permanent Address:"
        Me.Label1_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_30
        '
        Me.Label1_30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_30.Location = New System.Drawing.Point(48, 102)
        Me.Label1_30.Name = "Label1_30"
        Me.Label1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_30.Size = New System.Drawing.Size(97, 19)
        Me.Label1_30.TabIndex = 126
        Me.Label1_30.Text = "Employer State:"
        Me.Label1_30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_29
        '
        Me.Label1_29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_29.Location = New System.Drawing.Point(67, 129)
        Me.Label1_29.Name = "Label1_29"
        Me.Label1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_29.Size = New System.Drawing.Size(78, 20)
        Me.Label1_29.TabIndex = 125
        Me.Label1_29.Text = "Employer ZIP:"
        Me.Label1_29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(29, 74)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(116, 19)
        Me.Label23.TabIndex = 124
        Me.Label23.Text = "Employer City/State:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabItem3
        '
        Me.GetTabItem3().AttachedControl = Me.Panel3
        Me.GetTabItem3().Name = "RE1_1"
        Me.GetTabItem3().Text = "Notes"
        '
        'TabItem4
        '
        Me.GetTabItem4().AttachedControl = Me.Panel4
        Me.GetTabItem4().Name = "Nijsz"
        Me.GetTabItem4().Text = "Lease Information"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.Controls.Add(Me.GetComboBox2())
        Me.Panel4.Controls.Add(Me.GetComboBox3())
        Me.Panel4.Controls.Add(Me.GetComboBox4())
        Me.Panel4.Controls.Add(Me.GetComboBox5())
        Me.Panel4.Controls.Add(Me.GetComboBox6())
        Me.Panel4.Controls.Add(Me.GetComboBox7())
        Me.Panel4.Controls.Add(Me.GetComboBox8())
        Me.Panel4.Controls.Add(Me.Label1_27)
        Me.Panel4.Controls.Add(Me.Label1_26)
        Me.Panel4.Controls.Add(Me.Label1_25)
        Me.Panel4.Controls.Add(Me.Label1_22)
        Me.Panel4.Controls.Add(Me.Label1_21)
        Me.Panel4.Controls.Add(Me.Label1_20)
        Me.Panel4.Controls.Add(Me.Label1_12)
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel4.Size = New System.Drawing.Size(760, 407)
        Me.Panel4.TabIndex = 812
        Me.Panel4.Text = "Panel4"
        '
        'Label1_27
        '
        Me.Label1_27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_27.Location = New System.Drawing.Point(32, 18)
        Me.Label1_27.Name = "Label1_27"
        Me.Label1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_27.Size = New System.Drawing.Size(112, 20)
        Me.Label1_27.TabIndex = 116
        Me.Label1_27.Text = "Apartment Features:"
        Me.Label1_27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_26
        '
        Me.Label1_26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_26.Location = New System.Drawing.Point(115, 55)
        Me.Label1_26.Name = "Label1_26"
        Me.Label1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_26.Size = New System.Drawing.Size(30, 20)
        Me.Label1_26.TabIndex = 115
        Me.Label1_26.Text = "Yes"
        Me.Label1_26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_25
        '
        Me.Label1_25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_25.Location = New System.Drawing.Point(96, 83)
        Me.Label1_25.Name = "Label1_25"
        Me.Label1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_25.Size = New System.Drawing.Size(49, 20)
        Me.Label1_25.TabIndex = 114
        Me.Label1_25.Text = "Parking:"
        Me.Label1_25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_22
        '
        Me.Label1_22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_22.Location = New System.Drawing.Point(29, 111)
        Me.Label1_22.Name = "Label1_22"
        Me.Label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_22.Size = New System.Drawing.Size(115, 19)
        Me.Label1_22.TabIndex = 113
        Me.Label1_22.Text = "Number of Baths:"
        Me.Label1_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_21
        '
        Me.Label1_21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_21.Location = New System.Drawing.Point(38, 138)
        Me.Label1_21.Name = "Label1_21"
        Me.Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_21.Size = New System.Drawing.Size(106, 20)
        Me.Label1_21.TabIndex = 112
        Me.Label1_21.Text = "Number of Rooms:"
        Me.Label1_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_20
        '
        Me.Label1_20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_20.Location = New System.Drawing.Point(0, 166)
        Me.Label1_20.Name = "Label1_20"
        Me.Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_20.Size = New System.Drawing.Size(144, 20)
        Me.Label1_20.TabIndex = 111
        Me.Label1_20.Text = "Apartment Location (City):"
        Me.Label1_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_12
        '
        Me.Label1_12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_12.Location = New System.Drawing.Point(38, 194)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_12.Size = New System.Drawing.Size(106, 19)
        Me.Label1_12.TabIndex = 110
        Me.Label1_12.Text = "Available Apartment:"
        Me.Label1_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabControl1
        '
        Me.GetTabControl1().Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GetTabControl1().Controls.Add(Me.GetTabPage1())
        Me.GetTabControl1().Controls.Add(Me.GetTabPage5())
        Me.GetTabControl1().Controls.Add(Me.GetTabPage2())
        Me.GetTabControl1().Controls.Add(Me.GetTabPage3())
        Me.GetTabControl1().Controls.Add(Me.GetTabPage6())
        Me.GetTabControl1().Controls.Add(Me.GetTabPage4())
        Me.GetTabControl1().Location = New System.Drawing.Point(13, 12)
        Me.GetTabControl1().Name = "tconTabControl"
        Me.GetTabControl1().Padding = New System.Drawing.Point(0, 0)
        Me.GetTabControl1().SelectedIndex = 0
        Me.GetTabControl1().Size = New System.Drawing.Size(768, 433)
        Me.GetTabControl1().SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.GetTabControl1().TabIndex = 813
        '
        'TabPage1
        '
        Me.GetTabPage1().Controls.Add(Me.Panel1)
        Me.GetTabPage1().Location = New System.Drawing.Point(4, 22)
        Me.GetTabPage1().Name = "NE1_1"
        Me.GetTabPage1().Size = New System.Drawing.Size(760, 407)
        Me.GetTabPage1().TabIndex = 0
        Me.GetTabPage1().Text = "Contact"
        Me.GetTabPage1().UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.GetTabPage5().Controls.Add(Me.GetPanel2())
        Me.GetTabPage5().Location = New System.Drawing.Point(4, 22)
        Me.GetTabPage5().Name = "NE1_2"
        Me.GetTabPage5().Padding = New System.Windows.Forms.Padding(3)
        Me.GetTabPage5().Size = New System.Drawing.Size(760, 407)
        Me.GetTabPage5().TabIndex = 4
        Me.GetTabPage5().Text = "Rent #1"
        Me.GetTabPage5().UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.GetPanel2().Controls.Add(Me.GetComboBox13())
        Me.GetPanel2().Controls.Add(Me.GetComboBox10())
        Me.GetPanel2().Controls.Add(Me.GetLabel11())
        Me.GetPanel2().Controls.Add(Me.GetTextBox2())
        Me.GetPanel2().Controls.Add(Me.GetLabel10())
        Me.GetPanel2().Controls.Add(Me.GetTextBox1())
        Me.GetPanel2().Controls.Add(Me.GetLabel9())
        Me.GetPanel2().Controls.Add(Me.GetLabel8())
        Me.GetPanel2().Controls.Add(Me.GetDateTimePicker5())
        Me.GetPanel2().Controls.Add(Me.GetLabel7())
        Me.GetPanel2().Controls.Add(Me.GetLabel6())
        Me.GetPanel2().Controls.Add(Me.GetLabel5())
        Me.GetPanel2().Controls.Add(Me.GetComboBox11())
        Me.GetPanel2().Controls.Add(Me.GetDateTimePicker3())
        Me.GetPanel2().Controls.Add(Me.GetLabel3())
        Me.GetPanel2().Controls.Add(Me.GetDateTimePicker4())
        Me.GetPanel2().Controls.Add(Me.GetLabel4())
        Me.GetPanel2().Controls.Add(Me.GetDateTimePicker2())
        Me.GetPanel2().Controls.Add(Me.GetLabel2())
        Me.GetPanel2().Controls.Add(Me.GetDateTimePicker1())
        Me.GetPanel2().Controls.Add(Me.GetComboBox12())
        Me.GetPanel2().Controls.Add(Me.GetComboBox9())
        Me.GetPanel2().Controls.Add(Me.GetLabel1())
        Me.GetPanel2().Controls.Add(Me.GetLabel12())
        Me.GetPanel2().Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetPanel2().Location = New System.Drawing.Point(3, 3)
        Me.GetPanel2().Name = "NE1_3"
        Me.GetPanel2().Size = New System.Drawing.Size(754, 401)
        Me.GetPanel2().TabIndex = 0
        '
        'ComboBox13
        '
        Me.GetComboBox13().FormattingEnabled = True
        Me.GetComboBox13().Location = New System.Drawing.Point(599, 10)
        Me.GetComboBox13().Name = "IncDug"
        Me.GetComboBox13().Size = New System.Drawing.Size(35, 21)
        Me.GetComboBox13().TabIndex = 129
        Me.GetComboBox13().Visible = False
        '
        'Label11
        '
        Me.GetLabel11().AutoSize = True
        Me.GetLabel11().Location = New System.Drawing.Point(85, 40)
        Me.GetLabel11().Name = "Label6_3"
        Me.GetLabel11().Size = New System.Drawing.Size(26, 13)
        Me.GetLabel11().TabIndex = 127
        Me.GetLabel11().Text = "Type"
        Me.GetLabel11().TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.GetLabel10().AutoSize = True
        Me.GetLabel10().Location = New System.Drawing.Point(38, 319)
        Me.GetLabel10().Name = "Label6_2"
        Me.GetLabel10().Size = New System.Drawing.Size(73, 13)
        Me.GetLabel10().TabIndex = 125
        Me.GetLabel10().Text = "Security Notes"
        Me.GetLabel10().TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.GetLabel9().AutoSize = True
        Me.GetLabel9().Location = New System.Drawing.Point(44, 293)
        Me.GetLabel9().Name = "Label6_1"
        Me.GetLabel9().Size = New System.Drawing.Size(67, 13)
        Me.GetLabel9().TabIndex = 123
        Me.GetLabel9().Text = "Deposit Due"
        Me.GetLabel9().TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.GetLabel8().AutoSize = True
        Me.GetLabel8().Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabel8().Location = New System.Drawing.Point(20, 79)
        Me.GetLabel8().Name = "Label1_18"
        Me.GetLabel8().Size = New System.Drawing.Size(41, 13)
        Me.GetLabel8().TabIndex = 122
        Me.GetLabel8().Text = "Rent #1"
        Me.GetLabel8().TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.GetLabel7().AutoSize = True
        Me.GetLabel7().Location = New System.Drawing.Point(39, 108)
        Me.GetLabel7().Name = "Label1_17"
        Me.GetLabel7().Size = New System.Drawing.Size(72, 13)
        Me.GetLabel7().TabIndex = 120
        Me.GetLabel7().Text = "Rent Balance"
        Me.GetLabel7().TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.GetLabel6().AutoSize = True
        Me.GetLabel6().Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabel6().Location = New System.Drawing.Point(17, 271)
        Me.GetLabel6().Name = "Label1_16_1"
        Me.GetLabel6().Size = New System.Drawing.Size(80, 13)
        Me.GetLabel6().TabIndex = 119
        Me.GetLabel6().Text = "Responsiblity"
        Me.GetLabel6().TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.GetLabel5().AutoSize = True
        Me.GetLabel5().Location = New System.Drawing.Point(48, 159)
        Me.GetLabel5().Name = "Label1_15_1"
        Me.GetLabel5().Size = New System.Drawing.Size(63, 13)
        Me.GetLabel5().TabIndex = 109
        Me.GetLabel5().Text = "Commitment"
        Me.GetLabel5().TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.GetLabel3().AutoSize = True
        Me.GetLabel3().Location = New System.Drawing.Point(47, 213)
        Me.GetLabel3().Name = "Label1_14_1"
        Me.GetLabel3().Size = New System.Drawing.Size(63, 13)
        Me.GetLabel3().TabIndex = 106
        Me.GetLabel3().Text = "Date Applied"
        Me.GetLabel3().TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.GetLabel4().AutoSize = True
        Me.GetLabel4().Location = New System.Drawing.Point(39, 134)
        Me.GetLabel4().Name = "Label1_13"
        Me.GetLabel4().Size = New System.Drawing.Size(71, 13)
        Me.GetLabel4().TabIndex = 104
        Me.GetLabel4().Text = "Response Due"
        Me.GetLabel4().TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.GetLabel2().AutoSize = True
        Me.GetLabel2().Location = New System.Drawing.Point(51, 240)
        Me.GetLabel2().Name = "Label4_2"
        Me.GetLabel2().Size = New System.Drawing.Size(60, 13)
        Me.GetLabel2().TabIndex = 102
        Me.GetLabel2().Text = "Next Month"
        Me.GetLabel2().TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox12
        '
        Me.GetComboBox12().FormattingEnabled = True
        Me.GetComboBox12().Location = New System.Drawing.Point(599, 37)
        Me.GetComboBox12().Name = StringResolver.GetString(-780211867)
        Me.GetComboBox12().Size = New System.Drawing.Size(35, 21)
        Me.GetComboBox12().TabIndex = 3
        Me.GetComboBox12().Visible = False
        '
        'Label1
        '
        Me.GetLabel1().AutoSize = True
        Me.GetLabel1().Location = New System.Drawing.Point(59, 187)
        Me.GetLabel1().Name = StringResolver.GetString(-780208038)
        Me.GetLabel1().Size = New System.Drawing.Size(52, 13)
        Me.GetLabel1().TabIndex = 1
        Me.GetLabel1().Text = "Date of Birth"
        Me.GetLabel1().TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.GetLabel12().AutoSize = True
        Me.GetLabel12().Location = New System.Drawing.Point(65, 13)
        Me.GetLabel12().Name = "Label2_1"
        Me.GetLabel12().Size = New System.Drawing.Size(46, 13)
        Me.GetLabel12().TabIndex = 0
        Me.GetLabel12().Text = "Lead Sig"
        Me.GetLabel12().TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.GetTabPage2().Controls.Add(Me.Panel2)
        Me.GetTabPage2().Location = New System.Drawing.Point(4, 22)
        Me.GetTabPage2().Name = "NE22"
        Me.GetTabPage2().Size = New System.Drawing.Size(760, 407)
        Me.GetTabPage2().TabIndex = 1
        Me.GetTabPage2().Text = "Alt. Contact"
        Me.GetTabPage2().UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.GetTabPage3().Controls.Add(Me.Panel3)
        Me.GetTabPage3().Location = New System.Drawing.Point(4, 22)
        Me.GetTabPage3().Name = "NE21"
        Me.GetTabPage3().Size = New System.Drawing.Size(760, 407)
        Me.GetTabPage3().TabIndex = 2
        Me.GetTabPage3().Text = "Notes"
        Me.GetTabPage3().UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.GetTabPage6().Controls.Add(Me.GetPanel3())
        Me.GetTabPage6().Location = New System.Drawing.Point(4, 22)
        Me.GetTabPage6().Name = "NE23"
        Me.GetTabPage6().Padding = New System.Windows.Forms.Padding(3)
        Me.GetTabPage6().Size = New System.Drawing.Size(760, 407)
        Me.GetTabPage6().TabIndex = 5
        Me.GetTabPage6().Text = "Applicants"
        Me.GetTabPage6().UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.GetPanel3().BackColor = System.Drawing.SystemColors.Control
        Me.GetPanel3().Controls.Add(Me.GetListView1())
        Me.GetPanel3().Controls.Add(Me.Label2_1)
        Me.GetPanel3().Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetPanel3().Location = New System.Drawing.Point(3, 3)
        Me.GetPanel3().Name = "Label2_3"
        Me.GetPanel3().Size = New System.Drawing.Size(754, 401)
        Me.GetPanel3().TabIndex = 0
        '
        'Label2_1
        '
        Me.Label2_1.BackColor = System.Drawing.Color.Transparent
        Me.Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_1.Location = New System.Drawing.Point(8, 21)
        Me.Label2_1.Name = "SameAsApp"
        Me.Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_1.Size = New System.Drawing.Size(112, 21)
        Me.Label2_1.TabIndex = 33
        Me.Label2_1.Text = "Ditto from app"
        '
        'TabPage4
        '
        Me.GetTabPage4().BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GetTabPage4().Controls.Add(Me.Panel4)
        Me.GetTabPage4().Location = New System.Drawing.Point(4, 22)
        Me.GetTabPage4().Name = "NE24"
        Me.GetTabPage4().Size = New System.Drawing.Size(760, 407)
        Me.GetTabPage4().TabIndex = 3
        Me.GetTabPage4().Text = "Applications"
        Me.GetTabPage4().UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.GetPanel1().BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GetPanel1().Controls.Add(Me.GetTabControl1())
        Me.GetPanel1().Location = New System.Drawing.Point(8, 33)
        Me.GetPanel1().Name = "NE3"
        Me.GetPanel1().Size = New System.Drawing.Size(795, 457)
        Me.GetPanel1().TabIndex = 814
        '
        'GradientLabel1
        '
        Me.GetGradientLabel1().BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.GetGradientLabel1().BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.GetGradientLabel1().Caption = "Potential Occupants"
        Me.GetGradientLabel1().Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetGradientLabel1().ForeColor = System.Drawing.Color.Black
        Me.GetGradientLabel1().Location = New System.Drawing.Point(8, 12)
        Me.GetGradientLabel1().Name = "GradientLabel2"
        Me.GetGradientLabel1().Size = New System.Drawing.Size(795, 24)
        Me.GetGradientLabel1().TabIndex = 815
        '
        'EditOccup
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(825, 533)
        Me.Controls.Add(Me.GetButton2())
        Me.Controls.Add(Me.GetButton3())
        Me.Controls.Add(Me.GetGradientLabel1())
        Me.Controls.Add(Me.GetPanel1())
        Me.Controls.Add(Me.GetCloseButton())
        Me.Controls.Add(Me.GetSaveButton())
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "EditOccup"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Edit Commitments and their Incomes "
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.GetTabControl1().ResumeLayout(False)
        Me.GetTabPage1().ResumeLayout(False)
        Me.GetTabPage5().ResumeLayout(False)
        Me.GetPanel2().ResumeLayout(False)
        Me.GetPanel2().PerformLayout()
        Me.GetTabPage2().ResumeLayout(False)
        Me.GetTabPage3().ResumeLayout(False)
        Me.GetTabPage6().ResumeLayout(False)
        Me.GetPanel3().ResumeLayout(False)
        Me.GetTabPage4().ResumeLayout(False)
        Me.GetPanel1().ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
