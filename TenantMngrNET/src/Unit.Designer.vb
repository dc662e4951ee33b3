Partial Public Class Unit
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Unit))
        Me.SetDiscardButton(New System.Windows.Forms.Button)
        Me.SetSaveButton(New System.Windows.Forms.Button)
        Me.SetTabControl(New System.Windows.Forms.TabControl)
        Me.SetTabPage1(New System.Windows.Forms.TabPage)
        Me.SetPanel1(New System.Windows.Forms.Panel)
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.SetUnitStateCombo(New System.Windows.Forms.ComboBox)
        Me.UnitZip = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.UnitCity = New System.Windows.Forms.TextBox
        Me.UnitAddr2 = New System.Windows.Forms.TextBox
        Me.SetSecondaryCombo(New System.Windows.Forms.ComboBox)
        Me.Label6 = New System.Windows.Forms.Label
        Me.SetPropertyCombo(New System.Windows.Forms.ComboBox)
        Me.Label5 = New System.Windows.Forms.Label
        Me.SetUnitTypeCombo(New System.Windows.Forms.ComboBox)
        Me.Label3 = New System.Windows.Forms.Label
        Me.Description = New System.Windows.Forms.TextBox
        Me.SetFloorplan(New System.Windows.Forms.ComboBox)
        Me.SetSquareFoot(New DordeTia.Components.FunctionalityClass.MaskEdit)
        Me.SetUnitDeposit(New DordeTia.Components.FunctionalityClass.MaskEdit)
        Me.SetUnitSize(New DordeTia.Components.FunctionalityClass.MaskEdit)
        Me.Address = New System.Windows.Forms.TextBox
        Me.UnitNumber = New System.Windows.Forms.TextBox
        Me.Label3_0 = New System.Windows.Forms.Label
        Me.Label3_1 = New System.Windows.Forms.Label
        Me.Label3_3 = New System.Windows.Forms.Label
        Me.Label3_2 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.SetGridTab(New System.Windows.Forms.TabPage)
        Me.SetGridPanel(New System.Windows.Forms.Panel)
        Me.SetNumericDays(New System.Windows.Forms.NumericUpDown)
        Me.SetGracePeriodDays(New System.Windows.Forms.NumericUpDown)
        Me.Label14 = New System.Windows.Forms.Label
        Me.SetFeeTypeCombo(New System.Windows.Forms.ComboBox)
        Me.LabelValue = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.SetGridView(New System.Windows.Forms.DataGridView)
        Me.Label3_4 = New System.Windows.Forms.Label
        Me.SetPetDeposit(New DordeTia.Components.FunctionalityClass.MaskEdit)
        Me.Label1 = New System.Windows.Forms.Label
        Me.SetDeposit(New DordeTia.Components.FunctionalityClass.MaskEdit)
        Me.SetRent(New DordeTia.Components.FunctionalityClass.MaskEdit)
        Me.Label3_12 = New System.Windows.Forms.Label
        Me.SetTabPage4(New System.Windows.Forms.TabPage)
        Me.SetBillCodePanel(New System.Windows.Forms.Panel)
        Me.SetListView2(New System.Windows.Forms.ListView)
        Me.SetColumnHeader5(New System.Windows.Forms.ColumnHeader)
        Me.SetColumnHeader6(New System.Windows.Forms.ColumnHeader)
        Me.SetColumnHeader7(New System.Windows.Forms.ColumnHeader)
        Me.SetColumnHeader8(New System.Windows.Forms.ColumnHeader)
        Me.SetGridHeader1(New System.Windows.Forms.ColumnHeader)
        Me.SetGridHeader2(New System.Windows.Forms.ColumnHeader)
        Me.SetGridHeader3(New System.Windows.Forms.ColumnHeader)
        Me.SetGridHeader4(New System.Windows.Forms.ColumnHeader)
        Me.SetTabPage2(New System.Windows.Forms.TabPage)
        Me.SetPanel2(New System.Windows.Forms.Panel)
        Me.SetActionButton(New System.Windows.Forms.Button)
        Me.SetDateCarpet(New System.Windows.Forms.DateTimePicker)
        Me.SetVacateDate(New System.Windows.Forms.DateTimePicker)
        Me.SetReadyMove(New System.Windows.Forms.ComboBox)
        Me.SetOccupied(New System.Windows.Forms.ComboBox)
        Me.Comments = New System.Windows.Forms.TextBox
        Me.Label3_10 = New System.Windows.Forms.Label
        Me.CarpetColor = New System.Windows.Forms.TextBox
        Me.Label3_5 = New System.Windows.Forms.Label
        Me.Label3_6 = New System.Windows.Forms.Label
        Me.Label3_7 = New System.Windows.Forms.Label
        Me.Label3_8 = New System.Windows.Forms.Label
        Me.Label3_9 = New System.Windows.Forms.Label
        Me.SetListTab(New System.Windows.Forms.TabPage)
        Me.SetListPanel(New System.Windows.Forms.Panel)
        Me.SetItemList(New System.Windows.Forms.ListView)
        Me.SetItemHeader1(New System.Windows.Forms.ColumnHeader)
        Me.SetItemHeader2(New System.Windows.Forms.ColumnHeader)
        Me.SetItemHeader3(New System.Windows.Forms.ColumnHeader)
        Me.SetItemHeader4(New System.Windows.Forms.ColumnHeader)
        Me.SetItemHeader5(New System.Windows.Forms.ColumnHeader)
        Me.Label21 = New System.Windows.Forms.Label
        Me.SetTabPage3(New System.Windows.Forms.TabPage)
        Me.SetConfigPanel(New System.Windows.Forms.Panel)
        Me.SetBillCodeList(New System.Windows.Forms.ListBox)
        Me.SetComboBox1(New System.Windows.Forms.ComboBox)
        Me.SetToolTip1(New System.Windows.Forms.ToolTip(Me._components))
        Me.SetPanel3(New System.Windows.Forms.Panel)
        Me.SetPaneCaption2(New DordeTia.Components.AppearanceClass.GradientLabel)
        Me.SetBalloonTip(New DevComponents.DotNetBar.BalloonTip)
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.GetTabControl().SuspendLayout()
        Me.GetTabPage1().SuspendLayout()
        Me.GetPanel1().SuspendLayout()
        Me.GetGridTab().SuspendLayout()
        Me.GetGridPanel().SuspendLayout()
        CType(Me.GetNumericDays(), System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetGracePeriodDays(), System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetGridView(), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GetTabPage4().SuspendLayout()
        Me.GetBillCodePanel().SuspendLayout()
        Me.GetTabPage2().SuspendLayout()
        Me.GetPanel2().SuspendLayout()
        Me.GetListTab().SuspendLayout()
        Me.GetListPanel().SuspendLayout()
        Me.GetTabPage3().SuspendLayout()
        Me.GetConfigPanel().SuspendLayout()
        Me.GetPanel3().SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.GetDiscardButton().Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetDiscardButton().BackColor = System.Drawing.SystemColors.Control
        Me.GetBalloonTip().SetBalloonCaption(Me.GetDiscardButton(), "Cancel Buton")
        Me.GetBalloonTip().SetBalloonText(Me.GetDiscardButton(), "Click on this button to discard your changes.")
        Me.GetDiscardButton().DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.GetDiscardButton().ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GetDiscardButton().Location = New System.Drawing.Point(649, 478)
        Me.GetDiscardButton().Name = "btnOK"
        Me.GetDiscardButton().Size = New System.Drawing.Size(112, 28)
        Me.GetDiscardButton().TabIndex = 20
        Me.GetDiscardButton().Text = "Cancel"
        Me.GetDiscardButton().TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GetDiscardButton().UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.GetSaveButton().Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetSaveButton().BackColor = System.Drawing.SystemColors.Control
        Me.GetBalloonTip().SetBalloonCaption(Me.GetSaveButton(), "Save")
        Me.GetBalloonTip().SetBalloonText(Me.GetSaveButton(), "Click on this button to save and close the form.")
        Me.GetSaveButton().ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GetSaveButton().Location = New System.Drawing.Point(531, 478)
        Me.GetSaveButton().Name = "btnCancel"
        Me.GetSaveButton().Size = New System.Drawing.Size(112, 28)
        Me.GetSaveButton().TabIndex = 19
        Me.GetSaveButton().Text = "OK"
        Me.GetSaveButton().TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GetSaveButton().UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.GetTabControl().Controls.Add(Me.GetTabPage1())
        Me.GetTabControl().Controls.Add(Me.GetGridTab())
        Me.GetTabControl().Controls.Add(Me.GetTabPage4())
        Me.GetTabControl().Controls.Add(Me.GetTabPage2())
        Me.GetTabControl().Controls.Add(Me.GetListTab())
        Me.GetTabControl().Controls.Add(Me.GetTabPage3())
        Me.GetTabControl().Location = New System.Drawing.Point(8, 10)
        Me.GetTabControl().Name = "TabControl1"
        Me.GetTabControl().SelectedIndex = 0
        Me.GetTabControl().Size = New System.Drawing.Size(720, 412)
        Me.GetTabControl().TabIndex = 0
        '
        'TabPage2
        '
        Me.GetTabPage1().BackColor = System.Drawing.Color.WhiteSmoke
        Me.GetTabPage1().Controls.Add(Me.GetPanel1())
        Me.GetTabPage1().Location = New System.Drawing.Point(4, 22)
        Me.GetTabPage1().Name = "TabPage2"
        Me.GetTabPage1().Size = New System.Drawing.Size(712, 386)
        Me.GetTabPage1().TabIndex = 0
        Me.GetTabPage1().Text = "Address"
        Me.GetTabPage1().UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.GetPanel1().Controls.Add(Me.Label7)
        Me.GetPanel1().Controls.Add(Me.Label8)
        Me.GetPanel1().Controls.Add(Me.Label9)
        Me.GetPanel1().Controls.Add(Me.Label10)
        Me.GetPanel1().Controls.Add(Me.GetUnitStateCombo())
        Me.GetPanel1().Controls.Add(Me.UnitZip)
        Me.GetPanel1().Controls.Add(Me.UnitCity)
        Me.GetPanel1().Controls.Add(Me.UnitAddr2)
        Me.GetPanel1().Controls.Add(Me.GetSecondaryCombo())
        Me.GetPanel1().Controls.Add(Me.Label6)
        Me.GetPanel1().Controls.Add(Me.GetPropertyCombo())
        Me.GetPanel1().Controls.Add(Me.Label5)
        Me.GetPanel1().Controls.Add(Me.GetUnitTypeCombo())
        Me.GetPanel1().Controls.Add(Me.Label3)
        Me.GetPanel1().Controls.Add(Me.Description)
        Me.GetPanel1().Controls.Add(Me.GetFloorplan())
        Me.GetPanel1().Controls.Add(Me.GetSquareFoot())
        Me.GetPanel1().Controls.Add(Me.GetUnitDeposit())
        Me.GetPanel1().Controls.Add(Me.GetUnitSize())
        Me.GetPanel1().Controls.Add(Me.Address)
        Me.GetPanel1().Controls.Add(Me.UnitNumber)
        Me.GetPanel1().Controls.Add(Me.Label3_0)
        Me.GetPanel1().Controls.Add(Me.Label3_1)
        Me.GetPanel1().Controls.Add(Me.Label3_3)
        Me.GetPanel1().Controls.Add(Me.Label3_2)
        Me.GetPanel1().Controls.Add(Me.Label2)
        Me.GetPanel1().Controls.Add(Me.Label4)
        Me.GetPanel1().Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetPanel1().Location = New System.Drawing.Point(0, 0)
        Me.GetPanel1().Name = "Panel2"
        Me.GetPanel1().Size = New System.Drawing.Size(712, 386)
        Me.GetPanel1().TabIndex = 0
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(10, 113)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(104, 19)
        Me.Label7.TabIndex = 166
        Me.Label7.Text = "Unit's Address (2)"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(10, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(94, 20)
        Me.Label8.TabIndex = 165
        Me.Label8.Text = "Unit's Zip Code"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(10, 196)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(75, 20)
        Me.Label9.TabIndex = 164
        Me.Label9.Text = "Unit's State"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(10, 141)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(113, 19)
        Me.Label10.TabIndex = 163
        Me.Label10.Text = "Unit's City"
        '
        'UnitState
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetUnitStateCombo(), "Unit's State")
        Me.GetBalloonTip().SetBalloonText(Me.GetUnitStateCombo(), "Choose the appropriate state.")
        Me.GetUnitStateCombo().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetUnitStateCombo().DropDownWidth = 86
        Me.GetUnitStateCombo().Location = New System.Drawing.Point(163, 165)
        Me.GetUnitStateCombo().Name = "UnitState"
        Me.GetUnitStateCombo().Size = New System.Drawing.Size(86, 21)
        Me.GetUnitStateCombo().TabIndex = 6
        '
        'UnitZip
        '
        Me.UnitZip.AcceptsReturn = True
        Me.UnitZip.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip().SetBalloonCaption(Me.UnitZip, "Unit's Zip Code")
        Me.GetBalloonTip().SetBalloonText(Me.UnitZip, "Enter a valid zip code of the unit.")
        Me.UnitZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitZip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitZip.Location = New System.Drawing.Point(163, 193)
        Me.UnitZip.MaskFormat = "0"
        Me.UnitZip.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Custom
        Me.UnitZip.MaxLength = 12
        Me.UnitZip.Name = "UnitZip"
        Me.UnitZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitZip.Size = New System.Drawing.Size(78, 20)
        Me.UnitZip.TabIndex = 7
        Me.UnitZip.UseValidation = True
        '
        'UnitCity
        '
        Me.UnitCity.AcceptsReturn = True
        Me.UnitCity.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip().SetBalloonCaption(Me.UnitCity, "Unit's City")
        Me.GetBalloonTip().SetBalloonText(Me.UnitCity, "Enter a valid city name of the unit.")
        Me.UnitCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitCity.Location = New System.Drawing.Point(163, 138)
        Me.UnitCity.MaxLength = 40
        Me.UnitCity.Name = "UnitCity"
        Me.UnitCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitCity.Size = New System.Drawing.Size(183, 20)
        Me.UnitCity.TabIndex = 5
        '
        'UnitAddr2
        '
        Me.UnitAddr2.AcceptsReturn = True
        Me.UnitAddr2.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip().SetBalloonCaption(Me.UnitAddr2, "Unit's Address (2)")
        Me.GetBalloonTip().SetBalloonText(Me.UnitAddr2, "Enter a valid second address of the unit.")
        Me.UnitAddr2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitAddr2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitAddr2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitAddr2.Location = New System.Drawing.Point(163, 110)
        Me.UnitAddr2.MaxLength = 50
        Me.UnitAddr2.Name = "UnitAddr2"
        Me.UnitAddr2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitAddr2.Size = New System.Drawing.Size(183, 20)
        Me.UnitAddr2.TabIndex = 4
        '
        'Bath
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetSecondaryCombo(), "UnitType")
        Me.GetBalloonTip().SetBalloonText(Me.GetSecondaryCombo(), "Choose the appropriate Type of the unit.")
        Me.GetSecondaryCombo().DropDownWidth = 58
        Me.GetSecondaryCombo().Location = New System.Drawing.Point(318, 196)
        Me.GetSecondaryCombo().Name = "Bath"
        Me.GetSecondaryCombo().Size = New System.Drawing.Size(51, 21)
        Me.GetSecondaryCombo().TabIndex = 90
        Me.GetSecondaryCombo().Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(10, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(106, 20)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "Unit's Status"
        '
        'Bedrooms
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetPropertyCombo(), "Unit's Type")
        Me.GetBalloonTip().SetBalloonText(Me.GetPropertyCombo(), "Choose the appropriate Type of the unit.")
        Me.GetPropertyCombo().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetPropertyCombo().DropDownWidth = 58
        Me.GetPropertyCombo().Location = New System.Drawing.Point(163, 18)
        Me.GetPropertyCombo().Name = "Bedrooms"
        Me.GetPropertyCombo().Size = New System.Drawing.Size(365, 21)
        Me.GetPropertyCombo().TabIndex = 1
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(10, 336)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(106, 20)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "Inspection Frequency"
        '
        'Floor
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetUnitTypeCombo(), "Unit's Floor")
        Me.GetBalloonTip().SetBalloonText(Me.GetUnitTypeCombo(), "Choose the appropriate floor number of the unit.")
        Me.GetUnitTypeCombo().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetUnitTypeCombo().DropDownWidth = 58
        Me.GetUnitTypeCombo().Items.AddRange(New Object() {"Basement", "Ground", "1", "2", "3", "4"})
        Me.GetUnitTypeCombo().Location = New System.Drawing.Point(163, 336)
        Me.GetUnitTypeCombo().Name = "Floor"
        Me.GetUnitTypeCombo().Size = New System.Drawing.Size(180, 21)
        Me.GetUnitTypeCombo().Sorted = True
        Me.GetUnitTypeCombo().TabIndex = 9
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(10, 223)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(106, 20)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Unit's Description"
        '
        'Description
        '
        Me.Description.AcceptsReturn = True
        Me.Description.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip().SetBalloonCaption(Me.Description, "Description")
        Me.GetBalloonTip().SetBalloonText(Me.Description, "Enter a small description.")
        Me.Description.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Description.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Description.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Description.Location = New System.Drawing.Point(163, 222)
        Me.Description.MaxLength = 255
        Me.Description.Multiline = True
        Me.Description.Name = "Description"
        Me.Description.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Description.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Description.Size = New System.Drawing.Size(256, 108)
        Me.Description.TabIndex = 8
        '
        'UnitType
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetFloorplan(), "UnitType")
        Me.GetBalloonTip().SetBalloonText(Me.GetFloorplan(), "Choose the appropriate Type of the unit.")
        Me.GetFloorplan().DropDownWidth = 58
        Me.GetFloorplan().Location = New System.Drawing.Point(590, 89)
        Me.GetFloorplan().Name = "UnitType"
        Me.GetFloorplan().Size = New System.Drawing.Size(108, 21)
        Me.GetFloorplan().TabIndex = 10
        '
        'Rent
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetSquareFoot(), "Unit's Rent")
        Me.GetBalloonTip().SetBalloonText(Me.GetSquareFoot(), "Enter the monthly rent of the unit.")
        Me.GetSquareFoot().Location = New System.Drawing.Point(590, 182)
        Me.GetSquareFoot().MaskFormat = "0"
        Me.GetSquareFoot().MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.None
        Me.GetSquareFoot().MaxLength = 10
        Me.GetSquareFoot().Name = "Rent"
        Me.GetSquareFoot().Size = New System.Drawing.Size(96, 20)
        Me.GetSquareFoot().TabIndex = 13
        Me.GetSquareFoot().UseValidation = True
        '
        'Deposit
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetUnitDeposit(), "Unit's Deposit")
        Me.GetBalloonTip().SetBalloonText(Me.GetUnitDeposit(), "Enter the amount of the unit's deposit.")
        Me.GetUnitDeposit().Location = New System.Drawing.Point(590, 153)
        Me.GetUnitDeposit().MaskFormat = "00"
        Me.GetUnitDeposit().MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Integer
        Me.GetUnitDeposit().MaxLength = 2
        Me.GetUnitDeposit().Name = "Deposit"
        Me.GetUnitDeposit().Size = New System.Drawing.Size(48, 20)
        Me.GetUnitDeposit().TabIndex = 12
        Me.GetUnitDeposit().UseValidation = True
        '
        'Size
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetUnitSize(), "Unit's Size")
        Me.GetBalloonTip().SetBalloonText(Me.GetUnitSize(), "Enter the size of the unit.")
        Me.GetUnitSize().Location = New System.Drawing.Point(590, 126)
        Me.GetUnitSize().MaskFormat = "00"
        Me.GetUnitSize().MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Integer
        Me.GetUnitSize().MaxLength = 2
        Me.GetUnitSize().Name = "Size"
        Me.GetUnitSize().Size = New System.Drawing.Size(48, 20)
        Me.GetUnitSize().TabIndex = 11
        Me.GetUnitSize().UseValidation = True
        '
        'Address
        '
        Me.Address.AcceptsReturn = True
        Me.Address.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip().SetBalloonCaption(Me.Address, "Address")
        Me.GetBalloonTip().SetBalloonText(Me.Address, "Enter a valid first address of the unit.")
        Me.Address.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Address.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Address.Location = New System.Drawing.Point(163, 56)
        Me.Address.MaxLength = 50
        Me.Address.Name = "Address"
        Me.Address.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Address.Size = New System.Drawing.Size(221, 20)
        Me.Address.TabIndex = 2
        '
        'UnitNumber
        '
        Me.UnitNumber.AcceptsReturn = True
        Me.UnitNumber.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip().SetBalloonCaption(Me.UnitNumber, "Unit's Number")
        Me.GetBalloonTip().SetBalloonText(Me.UnitNumber, "Enter a valid number of the unit.")
        Me.UnitNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitNumber.Location = New System.Drawing.Point(163, 84)
        Me.UnitNumber.MaxLength = 15
        Me.UnitNumber.Name = "UnitNumber"
        Me.UnitNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitNumber.Size = New System.Drawing.Size(87, 20)
        Me.UnitNumber.TabIndex = 3
        '
        'Label3_0
        '
        Me.Label3_0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_0.Location = New System.Drawing.Point(437, 126)
        Me.Label3_0.Name = "Label3_0"
        Me.Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_0.Size = New System.Drawing.Size(144, 19)
        Me.Label3_0.TabIndex = 76
        Me.Label3_0.Text = "Unit Base Size in Meters"
        '
        'Label3_1
        '
        Me.Label3_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_1.Location = New System.Drawing.Point(437, 153)
        Me.Label3_1.Name = "Label3_1"
        Me.Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_1.Size = New System.Drawing.Size(150, 20)
        Me.Label3_1.TabIndex = 75
        Me.Label3_1.Text = "Unit's Security Deposit"
        '
        'Label3_3
        '
        Me.Label3_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_3.Location = New System.Drawing.Point(437, 182)
        Me.Label3_3.Name = "Label3_3"
        Me.Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_3.Size = New System.Drawing.Size(124, 20)
        Me.Label3_3.TabIndex = 74
        Me.Label3_3.Text = "Unit's Monthly Rent"
        '
        'Label3_2
        '
        Me.Label3_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_2.Location = New System.Drawing.Point(437, 89)
        Me.Label3_2.Name = "Label3_2"
        Me.Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_2.Size = New System.Drawing.Size(68, 19)
        Me.Label3_2.TabIndex = 72
        Me.Label3_2.Text = "Unit's Type"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(10, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(78, 20)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Street Address"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(10, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(106, 20)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "Unit's Number"
        '
        'TabPage1
        '
        Me.GetGridTab().Controls.Add(Me.GetGridPanel())
        Me.GetGridTab().Location = New System.Drawing.Point(4, 22)
        Me.GetGridTab().Name = "TabPage1"
        Me.GetGridTab().Size = New System.Drawing.Size(712, 386)
        Me.GetGridTab().TabIndex = 4
        Me.GetGridTab().Text = "Billing"
        Me.GetGridTab().UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.GetGridPanel().Controls.Add(Me.GetNumericDays())
        Me.GetGridPanel().Controls.Add(Me.GetGracePeriodDays())
        Me.GetGridPanel().Controls.Add(Me.Label14)
        Me.GetGridPanel().Controls.Add(Me.GetFeeTypeCombo())
        Me.GetGridPanel().Controls.Add(Me.LabelValue)
        Me.GetGridPanel().Controls.Add(Me.Label13)
        Me.GetGridPanel().Controls.Add(Me.Label11)
        Me.GetGridPanel().Controls.Add(Me.GetGridView())
        Me.GetGridPanel().Controls.Add(Me.Label3_4)
        Me.GetGridPanel().Controls.Add(Me.GetPetDeposit())
        Me.GetGridPanel().Controls.Add(Me.Label1)
        Me.GetGridPanel().Controls.Add(Me.GetDeposit())
        Me.GetGridPanel().Controls.Add(Me.GetRent())
        Me.GetGridPanel().Controls.Add(Me.Label3_12)
        Me.GetGridPanel().Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetGridPanel().Location = New System.Drawing.Point(0, 0)
        Me.GetGridPanel().Name = "Panel1"
        Me.GetGridPanel().Size = New System.Drawing.Size(712, 386)
        Me.GetGridPanel().TabIndex = 0
        '
        'NumericDays
        '
        Me.GetNumericDays().BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetNumericDays().DecimalPlaces = 2
        Me.GetNumericDays().Location = New System.Drawing.Point(134, 36)
        Me.GetNumericDays().Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.GetNumericDays().Name = "NumericDays"
        Me.GetNumericDays().Size = New System.Drawing.Size(56, 20)
        Me.GetNumericDays().TabIndex = 432
        Me.GetNumericDays().Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericMonth
        '
        Me.GetGracePeriodDays().BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetGracePeriodDays().Location = New System.Drawing.Point(134, 62)
        Me.GetGracePeriodDays().Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.GetGracePeriodDays().Name = "NumericMonth"
        Me.GetGracePeriodDays().Size = New System.Drawing.Size(56, 20)
        Me.GetGracePeriodDays().TabIndex = 431
        Me.GetGracePeriodDays().Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(15, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(106, 20)
        Me.Label14.TabIndex = 88
        Me.Label14.Text = "Payments Interval"
        '
        'PaymentTerms
        '
        Me.GetFeeTypeCombo().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetFeeTypeCombo().FormattingEnabled = True
        Me.GetFeeTypeCombo().Items.AddRange(New Object() {"Monthly", "Bi-monthly", "Yearly"})
        Me.GetFeeTypeCombo().Location = New System.Drawing.Point(134, 10)
        Me.GetFeeTypeCombo().Name = "PaymentTerms"
        Me.GetFeeTypeCombo().Size = New System.Drawing.Size(187, 21)
        Me.GetFeeTypeCombo().TabIndex = 87
        '
        'LabelValue
        '
        Me.LabelValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelValue.Location = New System.Drawing.Point(15, 41)
        Me.LabelValue.Name = "LabelValue"
        Me.LabelValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelValue.Size = New System.Drawing.Size(106, 20)
        Me.LabelValue.TabIndex = 86
        Me.LabelValue.Text = "Day | Months"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(15, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(106, 19)
        Me.Label13.TabIndex = 85
        Me.Label13.Text = "Payments Terms"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(15, 117)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(106, 20)
        Me.Label11.TabIndex = 84
        Me.Label11.Text = "Frequencies History"
        '
        'dgFrequency
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GetGridView().AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.GetGridView().AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.GetGridView().BackgroundColor = System.Drawing.Color.Lavender
        Me.GetBalloonTip().SetBalloonCaption(Me.GetGridView(), "Frequencies History")
        Me.GetBalloonTip().SetBalloonText(Me.GetGridView(), "Frequencies are changed immediately after the payment of a rent")
        Me.GetGridView().BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GetGridView().CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.GetGridView().ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.GetGridView().ColumnHeadersHeight = 20
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GetGridView().DefaultCellStyle = DataGridViewCellStyle6
        Me.GetGridView().GridColor = System.Drawing.SystemColors.ActiveBorder
        Me.GetGridView().Location = New System.Drawing.Point(18, 140)
        Me.GetGridView().Name = "dgFrequency"
        Me.GetGridView().RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GetGridView().RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GetGridView().RowHeadersWidth = 20
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GetGridView().RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.GetGridView().Size = New System.Drawing.Size(672, 217)
        Me.GetGridView().TabIndex = 83
        '
        'Label3_4
        '
        Me.Label3_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_4.Location = New System.Drawing.Point(441, 94)
        Me.Label3_4.Name = "Label3_4"
        Me.Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_4.Size = New System.Drawing.Size(106, 20)
        Me.Label3_4.TabIndex = 73
        Me.Label3_4.Text = "Billing End Date"
        Me.Label3_4.Visible = False
        '
        'StopDate
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetPetDeposit(), "Stop date")
        Me.GetBalloonTip().SetBalloonText(Me.GetPetDeposit(), "Enter a valid stop date. Tenant will be not billed for this unit after this date," & _
                " so it will be no more taken in account for occupation rate.")
        Me.GetPetDeposit().Location = New System.Drawing.Point(537, 38)
        Me.GetPetDeposit().MaskFormat = "0"
        Me.GetPetDeposit().MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.None
        Me.GetPetDeposit().MaxLength = 10
        Me.GetPetDeposit().Name = "StopDate"
        Me.GetPetDeposit().Size = New System.Drawing.Size(96, 20)
        Me.GetPetDeposit().TabIndex = 16
        Me.GetPetDeposit().UseValidation = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(384, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(106, 20)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Stop Date"
        '
        'StartDate
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetDeposit(), "StartDate")
        Me.GetBalloonTip().SetBalloonText(Me.GetDeposit(), "Enter a valid start date. Tenant will be billed for this unit since this date.")
        Me.GetDeposit().Location = New System.Drawing.Point(537, 11)
        Me.GetDeposit().MaskFormat = "0"
        Me.GetDeposit().MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.None
        Me.GetDeposit().MaxLength = 10
        Me.GetDeposit().Name = "StartDate"
        Me.GetDeposit().Size = New System.Drawing.Size(96, 20)
        Me.GetDeposit().TabIndex = 15
        Me.GetDeposit().UseValidation = True
        '
        'BillingEndDate
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetRent(), "BillingEndDate")
        Me.GetBalloonTip().SetBalloonText(Me.GetRent(), "Enter a valid end date. Tenant will be billed until the unit until this date.")
        Me.GetRent().Location = New System.Drawing.Point(594, 94)
        Me.GetRent().MaskFormat = "0"
        Me.GetRent().MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.None
        Me.GetRent().MaxLength = 10
        Me.GetRent().Name = "BillingEndDate"
        Me.GetRent().Size = New System.Drawing.Size(96, 20)
        Me.GetRent().TabIndex = 14
        Me.GetRent().UseValidation = True
        Me.GetRent().Visible = False
        '
        'Label3_12
        '
        Me.Label3_12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_12.Location = New System.Drawing.Point(384, 11)
        Me.Label3_12.Name = "Label3_12"
        Me.Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_12.Size = New System.Drawing.Size(106, 19)
        Me.Label3_12.TabIndex = 70
        Me.Label3_12.Text = "Start Date"
        '
        'TabPage5
        '
        Me.GetTabPage4().Controls.Add(Me.GetBillCodePanel())
        Me.GetTabPage4().Location = New System.Drawing.Point(4, 22)
        Me.GetTabPage4().Name = "TabPage5"
        Me.GetTabPage4().Padding = New System.Windows.Forms.Padding(3)
        Me.GetTabPage4().Size = New System.Drawing.Size(712, 386)
        Me.GetTabPage4().TabIndex = 3
        Me.GetTabPage4().Text = "Bill Codes"
        Me.GetTabPage4().UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.GetBillCodePanel().Controls.Add(Me.GetListView2())
        Me.GetBillCodePanel().Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetBillCodePanel().Location = New System.Drawing.Point(3, 3)
        Me.GetBillCodePanel().Name = "Panel7"
        Me.GetBillCodePanel().Size = New System.Drawing.Size(706, 380)
        Me.GetBillCodePanel().TabIndex = 0
        '
        'lvBillCodes
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetListView2(), "List of Bill Codes")
        Me.GetBalloonTip().SetBalloonText(Me.GetListView2(), "Double-click on the bill code to edit it.")
        Me.GetListView2().CheckBoxes = True
        Me.GetListView2().Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.GetColumnHeader5(), Me.GetColumnHeader6(), Me.GetColumnHeader7(), Me.GetColumnHeader8(), Me.GetGridHeader1(), Me.GetGridHeader2(), Me.GetGridHeader3(), Me.GetGridHeader4()})
        Me.GetListView2().FullRowSelect = True
        Me.GetListView2().HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.GetListView2().Location = New System.Drawing.Point(13, 15)
        Me.GetListView2().Name = "lvBillCodes"
        Me.GetListView2().Size = New System.Drawing.Size(644, 325)
        Me.GetListView2().TabIndex = 13
        Me.GetToolTip1().SetToolTip(Me.GetListView2(), "Double-click on the bill code to edit it.")
        Me.GetListView2().UseCompatibleStateImageBehavior = False
        Me.GetListView2().View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.GetColumnHeader5().Text = "Date and Time"
        Me.GetColumnHeader5().Width = 120
        '
        'ColumnHeader3
        '
        Me.GetColumnHeader6().Text = "Bill Code"
        Me.GetColumnHeader6().Width = 67
        '
        'ColumnHeader9
        '
        Me.GetColumnHeader7().Text = "Is Payment"
        Me.GetColumnHeader7().Width = 61
        '
        'ColumnHeader11
        '
        Me.GetColumnHeader8().Text = "End Date"
        Me.GetColumnHeader8().Width = 65
        '
        'ColumnHeader13
        '
        Me.GetGridHeader1().Text = "Last Value"
        Me.GetGridHeader1().Width = 70
        '
        'ColumnHeader14
        '
        Me.GetGridHeader2().Text = "New Value"
        Me.GetGridHeader2().Width = 63
        '
        'ColumnHeader28
        '
        Me.GetGridHeader3().Text = "Notification"
        Me.GetGridHeader3().Width = 78
        '
        'ColumnHeader30
        '
        Me.GetGridHeader4().Text = "Notify Date"
        Me.GetGridHeader4().Width = 87
        '
        'TabPage3
        '
        Me.GetTabPage2().BackColor = System.Drawing.Color.WhiteSmoke
        Me.GetTabPage2().Controls.Add(Me.GetPanel2())
        Me.GetTabPage2().Location = New System.Drawing.Point(4, 22)
        Me.GetTabPage2().Name = "TabPage3"
        Me.GetTabPage2().Size = New System.Drawing.Size(712, 386)
        Me.GetTabPage2().TabIndex = 1
        Me.GetTabPage2().Text = "New Inspection"
        Me.GetTabPage2().UseVisualStyleBackColor = True
        '
        'panInspections
        '
        Me.GetPanel2().Controls.Add(Me.GetActionButton())
        Me.GetPanel2().Controls.Add(Me.GetDateCarpet())
        Me.GetPanel2().Controls.Add(Me.GetVacateDate())
        Me.GetPanel2().Controls.Add(Me.GetReadyMove())
        Me.GetPanel2().Controls.Add(Me.GetOccupied())
        Me.GetPanel2().Controls.Add(Me.Comments)
        Me.GetPanel2().Controls.Add(Me.Label3_10)
        Me.GetPanel2().Controls.Add(Me.CarpetColor)
        Me.GetPanel2().Controls.Add(Me.Label3_5)
        Me.GetPanel2().Controls.Add(Me.Label3_6)
        Me.GetPanel2().Controls.Add(Me.Label3_7)
        Me.GetPanel2().Controls.Add(Me.Label3_8)
        Me.GetPanel2().Controls.Add(Me.Label3_9)
        Me.GetPanel2().Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetPanel2().Location = New System.Drawing.Point(0, 0)
        Me.GetPanel2().Name = "panInspections"
        Me.GetPanel2().Size = New System.Drawing.Size(712, 386)
        Me.GetPanel2().TabIndex = 0
        '
        'btnDeleteInspection
        '
        Me.GetActionButton().AutoEllipsis = True
        Me.GetActionButton().FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GetActionButton().Location = New System.Drawing.Point(52, 279)
        Me.GetActionButton().Name = "btnDeleteInspection"
        Me.GetActionButton().Size = New System.Drawing.Size(105, 21)
        Me.GetActionButton().TabIndex = 8
        Me.GetActionButton().Text = "Delete Inspection"
        Me.GetActionButton().UseVisualStyleBackColor = True
        '
        'dtInspDateEnd
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetDateCarpet(), "Inspection Date (end)")
        Me.GetBalloonTip().SetBalloonText(Me.GetDateCarpet(), "Select a valid inspection date (end) for the inspection of the unit.")
        Me.GetDateCarpet().CustomFormat = "MM/dd/yyyy"
        Me.GetDateCarpet().Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.GetDateCarpet().Location = New System.Drawing.Point(163, 129)
        Me.GetDateCarpet().Name = "dtInspDateEnd"
        Me.GetDateCarpet().Size = New System.Drawing.Size(106, 20)
        Me.GetDateCarpet().TabIndex = 7
        Me.GetDateCarpet().Value = New Date(2006, 7, 30, 0, 0, 0, 0)
        '
        'dtInspDateStart
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetVacateDate(), "Inspection Date")
        Me.GetBalloonTip().SetBalloonText(Me.GetVacateDate(), "Select a valid inspection date for the inspection of the unit.")
        Me.GetVacateDate().CustomFormat = "MM/dd/yyyy"
        Me.GetVacateDate().Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.GetVacateDate().Location = New System.Drawing.Point(163, 18)
        Me.GetVacateDate().Name = "dtInspDateStart"
        Me.GetVacateDate().Size = New System.Drawing.Size(106, 20)
        Me.GetVacateDate().TabIndex = 3
        Me.GetVacateDate().Value = New Date(2006, 7, 30, 0, 0, 0, 0)
        '
        'cbInspType
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetReadyMove(), "Inspection Type")
        Me.GetBalloonTip().SetBalloonText(Me.GetReadyMove(), "Choose the right Type of inspection.")
        Me.GetReadyMove().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetReadyMove().DropDownWidth = 58
        Me.GetReadyMove().Location = New System.Drawing.Point(163, 74)
        Me.GetReadyMove().Name = "cbInspType"
        Me.GetReadyMove().Size = New System.Drawing.Size(58, 21)
        Me.GetReadyMove().TabIndex = 5
        '
        'cbFrequency
        '
        Me.GetBalloonTip().SetBalloonCaption(Me.GetOccupied(), "cbFrequency")
        Me.GetBalloonTip().SetBalloonText(Me.GetOccupied(), "Choose the right frequency of this inspection when needed.")
        Me.GetOccupied().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetOccupied().DropDownWidth = 58
        Me.GetOccupied().Location = New System.Drawing.Point(163, 46)
        Me.GetOccupied().Name = "cbFrequency"
        Me.GetOccupied().Size = New System.Drawing.Size(58, 21)
        Me.GetOccupied().TabIndex = 4
        '
        'Comments
        '
        Me.Comments.AcceptsReturn = True
        Me.Comments.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip().SetBalloonCaption(Me.Comments, "Comments")
        Me.GetBalloonTip().SetBalloonText(Me.Comments, "Make a representative comment to this inspection.")
        Me.Comments.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Comments.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comments.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Comments.Location = New System.Drawing.Point(163, 181)
        Me.Comments.MaxLength = 100
        Me.Comments.Multiline = True
        Me.Comments.Name = "Comments"
        Me.Comments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Comments.Size = New System.Drawing.Size(528, 120)
        Me.Comments.TabIndex = 9
        '
        'Label3_10
        '
        Me.Label3_10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_10.Location = New System.Drawing.Point(19, 181)
        Me.Label3_10.Name = "Label3_10"
        Me.Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_10.Size = New System.Drawing.Size(77, 20)
        Me.Label3_10.TabIndex = 74
        Me.Label3_10.Text = "Comments"
        '
        'CarpetColor
        '
        Me.CarpetColor.AcceptsReturn = True
        Me.CarpetColor.BackColor = System.Drawing.SystemColors.Window
        Me.GetBalloonTip().SetBalloonCaption(Me.CarpetColor, "Carpet's Color")
        Me.GetBalloonTip().SetBalloonText(Me.CarpetColor, "Enter the color of the unit's carpets.")
        Me.CarpetColor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CarpetColor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarpetColor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CarpetColor.Location = New System.Drawing.Point(163, 102)
        Me.CarpetColor.MaxLength = 30
        Me.CarpetColor.Name = "CarpetColor"
        Me.CarpetColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CarpetColor.Size = New System.Drawing.Size(135, 20)
        Me.CarpetColor.TabIndex = 6
        '
        'Label3_5
        '
        Me.Label3_5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_5.Location = New System.Drawing.Point(19, 18)
        Me.Label3_5.Name = "Label3_5"
        Me.Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_5.Size = New System.Drawing.Size(125, 20)
        Me.Label3_5.TabIndex = 71
        Me.Label3_5.Text = "Inspection Date (Start)"
        Me.Label3_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3_6
        '
        Me.Label3_6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_6.Location = New System.Drawing.Point(19, 46)
        Me.Label3_6.Name = "Label3_6"
        Me.Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_6.Size = New System.Drawing.Size(107, 20)
        Me.Label3_6.TabIndex = 70
        Me.Label3_6.Text = "Inspection Frequency"
        Me.Label3_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3_7
        '
        Me.Label3_7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_7.Location = New System.Drawing.Point(19, 102)
        Me.Label3_7.Name = "Label3_7"
        Me.Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_7.Size = New System.Drawing.Size(107, 19)
        Me.Label3_7.TabIndex = 69
        Me.Label3_7.Text = "Carpet's Color"
        Me.Label3_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3_8
        '
        Me.Label3_8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_8.Location = New System.Drawing.Point(19, 129)
        Me.Label3_8.Name = "Label3_8"
        Me.Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_8.Size = New System.Drawing.Size(154, 20)
        Me.Label3_8.TabIndex = 68
        Me.Label3_8.Text = "Inspection Date (End)"
        Me.Label3_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3_9
        '
        Me.Label3_9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_9.Location = New System.Drawing.Point(19, 74)
        Me.Label3_9.Name = "Label3_9"
        Me.Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_9.Size = New System.Drawing.Size(135, 19)
        Me.Label3_9.TabIndex = 67
        Me.Label3_9.Text = "Inspection Type"
        Me.Label3_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.GetListTab().Controls.Add(Me.GetListPanel())
        Me.GetListTab().Location = New System.Drawing.Point(4, 22)
        Me.GetListTab().Name = "TabPage4"
        Me.GetListTab().Size = New System.Drawing.Size(712, 386)
        Me.GetListTab().TabIndex = 5
        Me.GetListTab().Text = "All Inspections"
        Me.GetListTab().UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.GetListPanel().Controls.Add(Me.GetItemList())
        Me.GetListPanel().Controls.Add(Me.Label21)
        Me.GetListPanel().Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetListPanel().Location = New System.Drawing.Point(0, 0)
        Me.GetListPanel().Name = "Panel5"
        Me.GetListPanel().Size = New System.Drawing.Size(712, 386)
        Me.GetListPanel().TabIndex = 0
        '
        'lvInspections
        '
        Me.GetItemList().Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetBalloonTip().SetBalloonCaption(Me.GetItemList(), "List of Inspections")
        Me.GetBalloonTip().SetBalloonText(Me.GetItemList(), "Here isthe list of inspections for the apartment.")
        Me.GetItemList().Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.GetItemHeader1(), Me.GetItemHeader2(), Me.GetItemHeader3(), Me.GetItemHeader4(), Me.GetItemHeader5()})
        Me.GetItemList().FullRowSelect = True
        Me.GetItemList().GridLines = True
        Me.GetItemList().HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.GetItemList().Location = New System.Drawing.Point(140, 17)
        Me.GetItemList().MultiSelect = False
        Me.GetItemList().Name = "lvInspections"
        Me.GetItemList().Size = New System.Drawing.Size(509, 314)
        Me.GetItemList().TabIndex = 36
        Me.GetItemList().UseCompatibleStateImageBehavior = False
        Me.GetItemList().View = System.Windows.Forms.View.Details
        '
        'ColumnHeader15
        '
        Me.GetItemHeader1().Text = "Date (Start)"
        Me.GetItemHeader1().Width = 75
        '
        'ColumnHeader16
        '
        Me.GetItemHeader2().Text = "Description"
        Me.GetItemHeader2().Width = 131
        '
        'ColumnHeader17
        '
        Me.GetItemHeader3().Text = "Date (End)"
        Me.GetItemHeader3().Width = 70
        '
        'ColumnHeader18
        '
        Me.GetItemHeader4().Text = "Type"
        Me.GetItemHeader4().Width = 68
        '
        'ColumnHeader19
        '
        Me.GetItemHeader5().Text = "Comments"
        Me.GetItemHeader5().Width = 70
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(20, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(112, 21)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "Inspections List"
        '
        'TabPage6
        '
        Me.GetTabPage3().Controls.Add(Me.GetConfigPanel())
        Me.GetTabPage3().Location = New System.Drawing.Point(4, 22)
        Me.GetTabPage3().Name = "TabPage6"
        Me.GetTabPage3().Padding = New System.Windows.Forms.Padding(3)
        Me.GetTabPage3().Size = New System.Drawing.Size(712, 386)
        Me.GetTabPage3().TabIndex = 2
        Me.GetTabPage3().Text = "Configure Bill Codes"
        Me.GetTabPage3().UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.GetConfigPanel().Controls.Add(Me.GetBillCodeList())
        Me.GetConfigPanel().Controls.Add(Me.GetDashboardList())
        Me.GetConfigPanel().Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetConfigPanel().Location = New System.Drawing.Point(3, 3)
        Me.GetConfigPanel().Name = "Panel8"
        Me.GetConfigPanel().Size = New System.Drawing.Size(706, 380)
        Me.GetConfigPanel().TabIndex = 0
        '
        'lbBillCodes
        '
        Me.GetBillCodeList().FormattingEnabled = True
        Me.GetBillCodeList().Location = New System.Drawing.Point(11, 15)
        Me.GetBillCodeList().Name = "lbBillCodes"
        Me.GetBillCodeList().Size = New System.Drawing.Size(496, 160)
        Me.GetBillCodeList().TabIndex = 1
        '
        'ListView1
        '
        Me.GetDashboardList().Location = New System.Drawing.Point(11, 185)
        Me.GetDashboardList().Size = New System.Drawing.Size(496, 160)
        Me.GetDashboardList().View = System.Windows.Forms.View.List
        '
        'cbBillCodes
        '
        Me.GetComboBox1().Location = New System.Drawing.Point(40, 312)
        Me.GetComboBox1().Name = "cbBillCodes"
        Me.GetComboBox1().Size = New System.Drawing.Size(106, 21)
        Me.GetComboBox1().TabIndex = 808
        Me.GetComboBox1().Text = "cbBillCodes"
        Me.GetComboBox1().Visible = False
        '
        'Panel4
        '
        Me.GetPanel3().BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GetPanel3().Controls.Add(Me.GetTabControl())
        Me.GetPanel3().Controls.Add(Me.GetComboBox1())
        Me.GetPanel3().Location = New System.Drawing.Point(12, 36)
        Me.GetPanel3().Name = "Panel4"
        Me.GetPanel3().Size = New System.Drawing.Size(748, 436)
        Me.GetPanel3().TabIndex = 809
        '
        'GradientLabel1
        '
        Me.GetPaneCaption2().BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.GetPaneCaption2().BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.GetPaneCaption2().Caption = "Manage Units"
        Me.GetPaneCaption2().Font = New System.Drawing.Font("Verdana", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetPaneCaption2().ForeColor = System.Drawing.Color.Black
        Me.GetPaneCaption2().Location = New System.Drawing.Point(12, 12)
        Me.GetPaneCaption2().Name = "GradientLabel1"
        Me.GetPaneCaption2().Size = New System.Drawing.Size(749, 24)
        Me.GetPaneCaption2().TabIndex = 812
        '
        'bal
        '
        Me.GetBalloonTip().AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom
        Me.GetBalloonTip().CaptionIcon = CType(resources.GetObject("bal.CaptionIcon"), System.Drawing.Icon)
        '
        'Unit
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(785, 522)
        Me.Controls.Add(Me.GetPaneCaption2())
        Me.Controls.Add(Me.GetDiscardButton())
        Me.Controls.Add(Me.GetSaveButton())
        Me.Controls.Add(Me.GetPanel3())
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Unit"
        Me.Text = "Unit"
        Me.GetTabControl().ResumeLayout(False)
        Me.GetTabPage1().ResumeLayout(False)
        Me.GetPanel1().ResumeLayout(False)
        Me.GetPanel1().PerformLayout()
        Me.GetGridTab().ResumeLayout(False)
        Me.GetGridPanel().ResumeLayout(False)
        Me.GetGridPanel().PerformLayout()
        CType(Me.GetNumericDays(), System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetGracePeriodDays(), System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetGridView(), System.ComponentModel.ISupportInitialize).EndInit()
        Me.GetTabPage4().ResumeLayout(False)
        Me.GetBillCodePanel().ResumeLayout(False)
        Me.GetTabPage2().ResumeLayout(False)
        Me.GetPanel2().ResumeLayout(False)
        Me.GetPanel2().PerformLayout()
        Me.GetListTab().ResumeLayout(False)
        Me.GetListPanel().ResumeLayout(False)
        Me.GetTabPage3().ResumeLayout(False)
        Me.GetConfigPanel().ResumeLayout(False)
        Me.GetPanel3().ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
