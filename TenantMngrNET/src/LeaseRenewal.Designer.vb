<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LeaseRenewal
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

    Public WithEvents Label1_0 As System.Windows.Forms.Label
    Public WithEvents Label1_3 As System.Windows.Forms.Label
    Friend WithEvents UnitNumberBox As System.Windows.Forms.ComboBox
    Public WithEvents Label1_1 As System.Windows.Forms.Label
    Public WithEvents Label1_2 As System.Windows.Forms.Label
    Public WithEvents Label1_4 As System.Windows.Forms.Label
    Public WithEvents Label1_5 As System.Windows.Forms.Label
    Public WithEvents Label1_6 As System.Windows.Forms.Label
    Public WithEvents Label1_7 As System.Windows.Forms.Label
    Public WithEvents Label1_8 As System.Windows.Forms.Label
    Public WithEvents Label1_9 As System.Windows.Forms.Label
    Public WithEvents Label1_10 As System.Windows.Forms.Label
    Public WithEvents Label1_11 As System.Windows.Forms.Label
    Public WithEvents Label1_12 As System.Windows.Forms.Label
    Public WithEvents combobox1 As System.Windows.Forms.ComboBox
    Public WithEvents Listbox1 As System.Windows.Forms.ListBox
    Friend WithEvents LeaseTermBox As System.Windows.Forms.ComboBox
    Friend WithEvents OldLeaseStartPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents NewLeaseStartPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents OldLeaseExpirePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents NewLeaseExpirePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents OldRentEdit As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents NewRentEdit As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents OldDepositEdit As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents NewDepositEdit As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents OldPetDepositEdit As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents NewPetDepositEdit As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents BalloonHelp As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents ApplyImmediateCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MonthApplyPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DetailPanel As System.Windows.Forms.Panel
    Friend WithEvents DetailCaption As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents SelectionCaption As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents SelectionPanel As System.Windows.Forms.Panel
    Friend WithEvents PropertyIdBox As System.Windows.Forms.ComboBox
    Friend WithEvents PropertyBox As System.Windows.Forms.ComboBox
    Friend WithEvents PropertyLabel As System.Windows.Forms.Label
    Friend WithEvents UnitIdList As System.Windows.Forms.ListBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LeaseRenewal))
        Me.combobox1 = New System.Windows.Forms.ComboBox
        Me.Listbox1 = New System.Windows.Forms.ListBox
        Me.Label1_0 = New System.Windows.Forms.Label
        Me.Label1_3 = New System.Windows.Forms.Label
        Me.UnitNumberBox = New System.Windows.Forms.ComboBox
        Me.MonthApplyPicker = New System.Windows.Forms.DateTimePicker
        Me.ApplyImmediateCheck = New System.Windows.Forms.CheckBox
        Me.NewPetDepositEdit = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.OldPetDepositEdit = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.NewDepositEdit = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.OldDepositEdit = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.NewRentEdit = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.OldRentEdit = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.LeaseTermBox = New System.Windows.Forms.ComboBox
        Me.NewLeaseExpirePicker = New System.Windows.Forms.DateTimePicker
        Me.OldLeaseExpirePicker = New System.Windows.Forms.DateTimePicker
        Me.NewLeaseStartPicker = New System.Windows.Forms.DateTimePicker
        Me.OldLeaseStartPicker = New System.Windows.Forms.DateTimePicker
        Me.Label1_9 = New System.Windows.Forms.Label
        Me.Label1_10 = New System.Windows.Forms.Label
        Me.Label1_11 = New System.Windows.Forms.Label
        Me.Label1_12 = New System.Windows.Forms.Label
        Me.Label1_1 = New System.Windows.Forms.Label
        Me.Label1_2 = New System.Windows.Forms.Label
        Me.Label1_4 = New System.Windows.Forms.Label
        Me.Label1_5 = New System.Windows.Forms.Label
        Me.Label1_6 = New System.Windows.Forms.Label
        Me.Label1_7 = New System.Windows.Forms.Label
        Me.Label1_8 = New System.Windows.Forms.Label
        Me.CloseButton = New System.Windows.Forms.Button
        Me.SaveButton = New System.Windows.Forms.Button
        Me.PrintButton = New System.Windows.Forms.Button
        Me.BalloonHelp = New DevComponents.DotNetBar.BalloonTip
        Me.PropertyBox = New System.Windows.Forms.ComboBox
        Me.DetailPanel = New System.Windows.Forms.Panel
        Me.DetailCaption = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.SelectionCaption = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.SelectionPanel = New System.Windows.Forms.Panel
        Me.PropertyIdBox = New System.Windows.Forms.ComboBox
        Me.PropertyLabel = New System.Windows.Forms.Label
        Me.UnitIdList = New System.Windows.Forms.ListBox
        Me.DetailPanel.SuspendLayout()
        Me.SelectionPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'combobox1
        '
        Me.combobox1.BackColor = System.Drawing.SystemColors.Window
        Me.combobox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.combobox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combobox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.combobox1.Location = New System.Drawing.Point(40, 101)
        Me.combobox1.Name = "combobox1"
        Me.combobox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.combobox1.Size = New System.Drawing.Size(48, 21)
        Me.combobox1.TabIndex = 71
        Me.combobox1.Visible = False
        '
        'Listbox1
        '
        Me.Listbox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Listbox1.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonHelp.SetBalloonCaption(Me.Listbox1, "Selection Box")
        Me.BalloonHelp.SetBalloonText(Me.Listbox1, "Please select a lessee.  The box will expand when a property is selected from the " & _
                "top vacant properties that have lessees selected in the dropdown box above.")
        Me.Listbox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Listbox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Listbox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Listbox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Listbox1.Location = New System.Drawing.Point(120, 69)
        Me.Listbox1.Name = "Listbox1"
        Me.Listbox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Listbox1.Size = New System.Drawing.Size(448, 54)
        Me.Listbox1.TabIndex = 2
        '
        'Label1_0
        '
        Me.Label1_0.BackColor = System.Drawing.Color.Transparent
        Me.Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_0.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_0.Location = New System.Drawing.Point(11, 69)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_0.Size = New System.Drawing.Size(77, 20)
        Me.Label1_0.TabIndex = 57
        Me.Label1_0.Text = "Select Lessee:"
        Me.Label1_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1_3
        '
        Me.Label1_3.BackColor = System.Drawing.Color.Transparent
        Me.Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_3.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_3.Location = New System.Drawing.Point(11, 38)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_3.Size = New System.Drawing.Size(96, 20)
        Me.Label1_3.TabIndex = 56
        Me.Label1_3.Text = "Select Property:"
        Me.Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnitNumberBox
        '
        Me.UnitNumberBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonHelp.SetBalloonCaption(Me.UnitNumberBox, "Property Unit List")
        Me.BalloonHelp.SetBalloonText(Me.UnitNumberBox, "Selct a unit from the properties list that has a lease residing on it.")
        Me.UnitNumberBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitNumberBox.DropDownWidth = 448
        Me.UnitNumberBox.Location = New System.Drawing.Point(120, 37)
        Me.UnitNumberBox.Name = "UnitNumberBox"
        Me.UnitNumberBox.Size = New System.Drawing.Size(448, 21)
        Me.UnitNumberBox.TabIndex = 1
        '
        'MonthApplyPicker
        '
        Me.BalloonHelp.SetBalloonCaption(Me.MonthApplyPicker, "Effective Date")
        Me.BalloonHelp.SetBalloonText(Me.MonthApplyPicker, "Select what date to have the changes take effect on.  Both the Start and Expiratio" & _
                "n dates should begin on this date.")
        Me.MonthApplyPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MonthApplyPicker.Location = New System.Drawing.Point(320, 192)
        Me.MonthApplyPicker.Name = "MonthApplyPicker"
        Me.MonthApplyPicker.Size = New System.Drawing.Size(105, 20)
        Me.MonthApplyPicker.TabIndex = 93
        Me.MonthApplyPicker.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        Me.MonthApplyPicker.Visible = False
        '
        'ApplyImmediateCheck
        '
        Me.BalloonHelp.SetBalloonCaption(Me.ApplyImmediateCheck, "Immediate Action")
        Me.BalloonHelp.SetBalloonText(Me.ApplyImmediateCheck, "Schedule changes to take effect on the 1st of next month or a day you approve.")
        Me.ApplyImmediateCheck.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ApplyImmediateCheck.Location = New System.Drawing.Point(296, 160)
        Me.ApplyImmediateCheck.Name = "ApplyImmediateCheck"
        Me.ApplyImmediateCheck.Size = New System.Drawing.Size(172, 28)
        Me.ApplyImmediateCheck.TabIndex = 92
        Me.ApplyImmediateCheck.Text = "Schedule change for:"
        '
        'NewPetDepositEdit
        '
        Me.BalloonHelp.SetBalloonCaption(Me.NewPetDepositEdit, "Pet Deposit")
        Me.BalloonHelp.SetBalloonText(Me.NewPetDepositEdit, "Enter the new amount if it has changed.")
        Me.NewPetDepositEdit.Location = New System.Drawing.Point(384, 104)
        Me.NewPetDepositEdit.MaskFormat = "c"
        Me.NewPetDepositEdit.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Currency
        Me.NewPetDepositEdit.MaxLength = 12
        Me.NewPetDepositEdit.Name = "NewPetDepositEdit"
        Me.NewPetDepositEdit.Size = New System.Drawing.Size(96, 20)
        Me.NewPetDepositEdit.TabIndex = 13
        Me.NewPetDepositEdit.UseValidation = True
        '
        'OldPetDepositEdit
        '
        Me.BalloonHelp.SetBalloonCaption(Me.OldPetDepositEdit, "Rent")
        Me.BalloonHelp.SetBalloonText(Me.OldPetDepositEdit, "Enter the new amount if it has changed.")
        Me.OldPetDepositEdit.Enabled = False
        Me.OldPetDepositEdit.Location = New System.Drawing.Point(384, 72)
        Me.OldPetDepositEdit.MaskFormat = "c"
        Me.OldPetDepositEdit.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Currency
        Me.OldPetDepositEdit.MaxLength = 12
        Me.OldPetDepositEdit.Name = "OldPetDepositEdit"
        Me.OldPetDepositEdit.Size = New System.Drawing.Size(96, 20)
        Me.OldPetDepositEdit.TabIndex = 12
        Me.OldPetDepositEdit.UseValidation = True
        '
        'NewDepositEdit
        '
        Me.BalloonHelp.SetBalloonCaption(Me.NewDepositEdit, "Pet Deposit")
        Me.BalloonHelp.SetBalloonText(Me.NewDepositEdit, "Pet deposit on current lease.")
        Me.NewDepositEdit.Location = New System.Drawing.Point(384, 40)
        Me.NewDepositEdit.MaskFormat = "c"
        Me.NewDepositEdit.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Currency
        Me.NewDepositEdit.MaxLength = 12
        Me.NewDepositEdit.Name = "NewDepositEdit"
        Me.NewDepositEdit.Size = New System.Drawing.Size(96, 20)
        Me.NewDepositEdit.TabIndex = 11
        Me.NewDepositEdit.UseValidation = True
        '
        'OldDepositEdit
        '
        Me.BalloonHelp.SetBalloonCaption(Me.OldDepositEdit, "Pet Deposit")
        Me.BalloonHelp.SetBalloonText(Me.OldDepositEdit, "Enter the new amount if it has changed.")
        Me.OldDepositEdit.Enabled = False
        Me.OldDepositEdit.Location = New System.Drawing.Point(384, 8)
        Me.OldDepositEdit.MaskFormat = "c"
        Me.OldDepositEdit.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Currency
        Me.OldDepositEdit.MaxLength = 12
        Me.OldDepositEdit.Name = "OldDepositEdit"
        Me.OldDepositEdit.Size = New System.Drawing.Size(96, 20)
        Me.OldDepositEdit.TabIndex = 10
        Me.OldDepositEdit.UseValidation = True
        '
        'NewRentEdit
        '
        Me.BalloonHelp.SetBalloonCaption(Me.NewRentEdit, "Rent")
        Me.BalloonHelp.SetBalloonText(Me.NewRentEdit, "Enter the new amount if it has changed.")
        Me.NewRentEdit.Location = New System.Drawing.Point(144, 208)
        Me.NewRentEdit.MaskFormat = "c"
        Me.NewRentEdit.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Currency
        Me.NewRentEdit.MaxLength = 12
        Me.NewRentEdit.Name = "NewRentEdit"
        Me.NewRentEdit.Size = New System.Drawing.Size(96, 20)
        Me.NewRentEdit.TabIndex = 9
        Me.NewRentEdit.UseValidation = True
        '
        'OldRentEdit
        '
        Me.BalloonHelp.SetBalloonCaption(Me.OldRentEdit, "Deposit")
        Me.BalloonHelp.SetBalloonText(Me.OldRentEdit, "Deposit on current lease.")
        Me.OldRentEdit.Enabled = False
        Me.OldRentEdit.Location = New System.Drawing.Point(144, 176)
        Me.OldRentEdit.MaskFormat = "c"
        Me.OldRentEdit.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Currency
        Me.OldRentEdit.MaxLength = 12
        Me.OldRentEdit.Name = "OldRentEdit"
        Me.OldRentEdit.Size = New System.Drawing.Size(96, 20)
        Me.OldRentEdit.TabIndex = 8
        Me.OldRentEdit.UseValidation = True
        '
        'LeaseTermBox
        '
        Me.BalloonHelp.SetBalloonCaption(Me.LeaseTermBox, "Renewal Term")
        Me.BalloonHelp.SetBalloonText(Me.LeaseTermBox, "Select the term of the renewed lease.")
        Me.LeaseTermBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LeaseTermBox.DropDownWidth = 67
        Me.LeaseTermBox.Location = New System.Drawing.Point(144, 8)
        Me.LeaseTermBox.Name = "LeaseTermBox"
        Me.LeaseTermBox.Size = New System.Drawing.Size(67, 21)
        Me.LeaseTermBox.TabIndex = 3
        '
        'NewLeaseExpirePicker
        '
        Me.BalloonHelp.SetBalloonCaption(Me.NewLeaseExpirePicker, "Lease Start")
        Me.BalloonHelp.SetBalloonText(Me.NewLeaseExpirePicker, "Select the date from the calendar.")
        Me.NewLeaseExpirePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.NewLeaseExpirePicker.Location = New System.Drawing.Point(144, 136)
        Me.NewLeaseExpirePicker.Name = "NewLeaseExpirePicker"
        Me.NewLeaseExpirePicker.Size = New System.Drawing.Size(106, 20)
        Me.NewLeaseExpirePicker.TabIndex = 7
        Me.NewLeaseExpirePicker.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'OldLeaseExpirePicker
        '
        Me.BalloonHelp.SetBalloonCaption(Me.OldLeaseExpirePicker, "Lease Term")
        Me.BalloonHelp.SetBalloonText(Me.OldLeaseExpirePicker, "Select the date from the calendar.")
        Me.OldLeaseExpirePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OldLeaseExpirePicker.Location = New System.Drawing.Point(144, 112)
        Me.OldLeaseExpirePicker.Name = "OldLeaseExpirePicker"
        Me.OldLeaseExpirePicker.Size = New System.Drawing.Size(106, 20)
        Me.OldLeaseExpirePicker.TabIndex = 6
        Me.OldLeaseExpirePicker.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'NewLeaseStartPicker
        '
        Me.BalloonHelp.SetBalloonCaption(Me.NewLeaseStartPicker, "Beginning Pet Deposit")
        Me.BalloonHelp.SetBalloonText(Me.NewLeaseStartPicker, "Select the lease expiration date from the calendar.")
        Me.NewLeaseStartPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.NewLeaseStartPicker.Location = New System.Drawing.Point(144, 72)
        Me.NewLeaseStartPicker.Name = "NewLeaseStartPicker"
        Me.NewLeaseStartPicker.Size = New System.Drawing.Size(106, 20)
        Me.NewLeaseStartPicker.TabIndex = 5
        Me.NewLeaseStartPicker.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'OldLeaseStartPicker
        '
        Me.BalloonHelp.SetBalloonCaption(Me.OldLeaseStartPicker, "Renewal Rent Increase")
        Me.BalloonHelp.SetBalloonText(Me.OldLeaseStartPicker, "Date lease renewal takes effect.  Date is used with the Beginning rent increase.")
        Me.OldLeaseStartPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OldLeaseStartPicker.Location = New System.Drawing.Point(144, 48)
        Me.OldLeaseStartPicker.Name = "OldLeaseStartPicker"
        Me.OldLeaseStartPicker.Size = New System.Drawing.Size(106, 20)
        Me.OldLeaseStartPicker.TabIndex = 4
        Me.OldLeaseStartPicker.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'Label1_9
        '
        Me.Label1_9.BackColor = System.Drawing.Color.Transparent
        Me.Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_9.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_9.Location = New System.Drawing.Point(288, 40)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_9.Size = New System.Drawing.Size(88, 20)
        Me.Label1_9.TabIndex = 91
        Me.Label1_9.Text = "New Pet Deposit:"
        Me.Label1_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_10
        '
        Me.Label1_10.BackColor = System.Drawing.Color.Transparent
        Me.Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_10.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_10.Location = New System.Drawing.Point(296, 8)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_10.Size = New System.Drawing.Size(78, 19)
        Me.Label1_10.TabIndex = 90
        Me.Label1_10.Text = "New Rent:"
        Me.Label1_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_11
        '
        Me.Label1_11.BackColor = System.Drawing.Color.Transparent
        Me.Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_11.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_11.Location = New System.Drawing.Point(264, 72)
        Me.Label1_11.Name = "Label1_11"
        Me.Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_11.Size = New System.Drawing.Size(115, 20)
        Me.Label1_11.TabIndex = 89
        Me.Label1_11.Text = "New Lease Expiration:"
        Me.Label1_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_12
        '
        Me.Label1_12.BackColor = System.Drawing.Color.Transparent
        Me.Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_12.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_12.Location = New System.Drawing.Point(272, 104)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_12.Size = New System.Drawing.Size(107, 20)
        Me.Label1_12.TabIndex = 88
        Me.Label1_12.Text = "New Pet Deposit:"
        Me.Label1_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_1
        '
        Me.Label1_1.BackColor = System.Drawing.Color.Transparent
        Me.Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_1.Location = New System.Drawing.Point(16, 48)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_1.Size = New System.Drawing.Size(117, 19)
        Me.Label1_1.TabIndex = 83
        Me.Label1_1.Text = "Lease Renewal Date:"
        Me.Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1_2
        '
        Me.Label1_2.BackColor = System.Drawing.Color.Transparent
        Me.Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_2.Location = New System.Drawing.Point(16, 72)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_2.Size = New System.Drawing.Size(117, 20)
        Me.Label1_2.TabIndex = 82
        Me.Label1_2.Text = "New Lease Expiration:"
        Me.Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1_4
        '
        Me.Label1_4.BackColor = System.Drawing.Color.Transparent
        Me.Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_4.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_4.Location = New System.Drawing.Point(16, 112)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_4.Size = New System.Drawing.Size(117, 20)
        Me.Label1_4.TabIndex = 81
        Me.Label1_4.Text = "Lease Term:     "
        Me.Label1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1_5
        '
        Me.Label1_5.BackColor = System.Drawing.Color.Transparent
        Me.Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_5.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_5.Location = New System.Drawing.Point(16, 136)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_5.Size = New System.Drawing.Size(117, 20)
        Me.Label1_5.TabIndex = 80
        Me.Label1_5.Text = "Lease Start:"
        Me.Label1_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1_6
        '
        Me.Label1_6.BackColor = System.Drawing.Color.Transparent
        Me.Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_6.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_6.Location = New System.Drawing.Point(32, 8)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_6.Size = New System.Drawing.Size(107, 19)
        Me.Label1_6.TabIndex = 79
        Me.Label1_6.Text = "Renewal Term:"
        Me.Label1_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1_7
        '
        Me.Label1_7.BackColor = System.Drawing.Color.Transparent
        Me.Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_7.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_7.Location = New System.Drawing.Point(16, 176)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_7.Size = New System.Drawing.Size(117, 19)
        Me.Label1_7.TabIndex = 78
        Me.Label1_7.Text = "Lease Deposit:"
        Me.Label1_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1_8
        '
        Me.Label1_8.BackColor = System.Drawing.Color.Transparent
        Me.Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_8.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_8.Location = New System.Drawing.Point(16, 208)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_8.Size = New System.Drawing.Size(117, 19)
        Me.Label1_8.TabIndex = 77
        Me.Label1_8.Text = "Lease Rent:             "
        Me.Label1_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonHelp.SetBalloonCaption(Me.CloseButton, "Exit button")
        Me.BalloonHelp.SetBalloonText(Me.CloseButton, "Close this form.")
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CloseButton.Location = New System.Drawing.Point(593, 429)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(128, 28)
        Me.CloseButton.TabIndex = 16
        Me.CloseButton.Text = "&Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonHelp.SetBalloonCaption(Me.SaveButton, "Save Transaction")
        Me.BalloonHelp.SetBalloonText(Me.SaveButton, "Saving this lease renewal to the system.")
        Me.SaveButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SaveButton.Location = New System.Drawing.Point(593, 389)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(128, 28)
        Me.SaveButton.TabIndex = 15
        Me.SaveButton.Text = "&Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        Me.SaveButton.Visible = False
        '
        'PrintButton
        '
        Me.PrintButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintButton.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonHelp.SetBalloonCaption(Me.PrintButton, "&Print")
        Me.BalloonHelp.SetBalloonText(Me.PrintButton, "Print the lease renewal change.")
        Me.PrintButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintButton.Location = New System.Drawing.Point(593, 357)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(128, 28)
        Me.PrintButton.TabIndex = 14
        Me.PrintButton.Text = "&Print"
        Me.PrintButton.UseVisualStyleBackColor = True
        Me.PrintButton.Visible = False
        '
        'BalloonHelp
        '
        Me.BalloonHelp.AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom
        Me.BalloonHelp.CaptionIcon = CType(resources.GetObject("BalloonTip1.CaptionIcon"), System.Drawing.Icon)
        '
        'PropertyBox
        '
        Me.BalloonHelp.SetBalloonCaption(Me.PropertyBox, "Available Properties to Renew")
        Me.BalloonHelp.SetBalloonText(Me.PropertyBox, "Select a property to renew.  Only properties that have lessee will show.")
        Me.PropertyBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PropertyBox.FormattingEnabled = True
        Me.PropertyBox.Location = New System.Drawing.Point(120, 10)
        Me.PropertyBox.Name = "PropertyBox"
        Me.PropertyBox.Size = New System.Drawing.Size(448, 21)
        Me.PropertyBox.TabIndex = 145
        '
        'DetailPanel
        '
        Me.DetailPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DetailPanel.Controls.Add(Me.ApplyImmediateCheck)
        Me.DetailPanel.Controls.Add(Me.NewPetDepositEdit)
        Me.DetailPanel.Controls.Add(Me.OldPetDepositEdit)
        Me.DetailPanel.Controls.Add(Me.NewDepositEdit)
        Me.DetailPanel.Controls.Add(Me.OldDepositEdit)
        Me.DetailPanel.Controls.Add(Me.NewRentEdit)
        Me.DetailPanel.Controls.Add(Me.OldRentEdit)
        Me.DetailPanel.Controls.Add(Me.LeaseTermBox)
        Me.DetailPanel.Controls.Add(Me.NewLeaseExpirePicker)
        Me.DetailPanel.Controls.Add(Me.OldLeaseExpirePicker)
        Me.DetailPanel.Controls.Add(Me.NewLeaseStartPicker)
        Me.DetailPanel.Controls.Add(Me.OldLeaseStartPicker)
        Me.DetailPanel.Controls.Add(Me.Label1_9)
        Me.DetailPanel.Controls.Add(Me.Label1_10)
        Me.DetailPanel.Controls.Add(Me.Label1_11)
        Me.DetailPanel.Controls.Add(Me.Label1_12)
        Me.DetailPanel.Controls.Add(Me.Label1_1)
        Me.DetailPanel.Controls.Add(Me.Label1_8)
        Me.DetailPanel.Controls.Add(Me.Label1_2)
        Me.DetailPanel.Controls.Add(Me.Label1_4)
        Me.DetailPanel.Controls.Add(Me.Label1_5)
        Me.DetailPanel.Controls.Add(Me.Label1_6)
        Me.DetailPanel.Controls.Add(Me.Label1_7)
        Me.DetailPanel.Controls.Add(Me.MonthApplyPicker)
        Me.DetailPanel.Location = New System.Drawing.Point(8, 209)
        Me.DetailPanel.Name = "DetailPanel"
        Me.DetailPanel.Size = New System.Drawing.Size(576, 248)
        Me.DetailPanel.TabIndex = 78
        '
        'DetailCaption
        '
        Me.DetailCaption.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.DetailCaption.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.DetailCaption.Caption = "Select Lessee and Property"
        Me.DetailCaption.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailCaption.ForeColor = System.Drawing.Color.Black
        Me.DetailCaption.Location = New System.Drawing.Point(8, 8)
        Me.DetailCaption.Name = "DetailCaption"
        Me.DetailCaption.Size = New System.Drawing.Size(576, 24)
        Me.DetailCaption.TabIndex = 140
        '
        'SelectionCaption
        '
        Me.SelectionCaption.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.SelectionCaption.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.SelectionCaption.Caption = "Lease Information"
        Me.SelectionCaption.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionCaption.ForeColor = System.Drawing.Color.Black
        Me.SelectionCaption.Location = New System.Drawing.Point(8, 185)
        Me.SelectionCaption.Name = "SelectionCaption"
        Me.SelectionCaption.Size = New System.Drawing.Size(576, 24)
        Me.SelectionCaption.TabIndex = 141
        '
        'SelectionPanel
        '
        Me.SelectionPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SelectionPanel.Controls.Add(Me.PropertyIdBox)
        Me.SelectionPanel.Controls.Add(Me.PropertyBox)
        Me.SelectionPanel.Controls.Add(Me.PropertyLabel)
        Me.SelectionPanel.Controls.Add(Me.combobox1)
        Me.SelectionPanel.Controls.Add(Me.Listbox1)
        Me.SelectionPanel.Controls.Add(Me.Label1_0)
        Me.SelectionPanel.Controls.Add(Me.Label1_3)
        Me.SelectionPanel.Controls.Add(Me.UnitNumberBox)
        Me.SelectionPanel.Controls.Add(Me.UnitIdList)
        Me.SelectionPanel.Location = New System.Drawing.Point(8, 32)
        Me.SelectionPanel.Name = "SelectionPanel"
        Me.SelectionPanel.Size = New System.Drawing.Size(576, 147)
        Me.SelectionPanel.TabIndex = 142
        '
        'PropertyIdBox
        '
        Me.PropertyIdBox.FormattingEnabled = True
        Me.PropertyIdBox.Location = New System.Drawing.Point(512, 123)
        Me.PropertyIdBox.Name = "PropertyIdBox"
        Me.PropertyIdBox.Size = New System.Drawing.Size(25, 21)
        Me.PropertyIdBox.TabIndex = 146
        Me.PropertyIdBox.Visible = False
        '
        'PropertyLabel
        '
        Me.PropertyLabel.AutoSize = True
        Me.PropertyLabel.Location = New System.Drawing.Point(11, 13)
        Me.PropertyLabel.Name = "PropertyLabel"
        Me.PropertyLabel.Size = New System.Drawing.Size(49, 13)
        Me.PropertyLabel.TabIndex = 144
        Me.PropertyLabel.Text = "Property:"
        Me.PropertyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnitIdList
        '
        Me.UnitIdList.Location = New System.Drawing.Point(512, 88)
        Me.UnitIdList.Name = "UnitIdList"
        Me.UnitIdList.Size = New System.Drawing.Size(56, 17)
        Me.UnitIdList.TabIndex = 143
        Me.UnitIdList.Visible = False
        '
        'LeaseRenewal
        '
        Me.AcceptButton = Me.SaveButton
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(739, 473)
        Me.Controls.Add(Me.SelectionPanel)
        Me.Controls.Add(Me.SelectionCaption)
        Me.Controls.Add(Me.DetailCaption)
        Me.Controls.Add(Me.DetailPanel)
        Me.Controls.Add(Me.PrintButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "LeaseRenewal"
        Me.Text = "Apply Lease Renewals"
        Me.DetailPanel.ResumeLayout(False)
        Me.DetailPanel.PerformLayout()
        Me.SelectionPanel.ResumeLayout(False)
        Me.SelectionPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
