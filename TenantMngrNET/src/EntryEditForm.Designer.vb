Partial Friend NotInheritable Class EntryEditForm
    Inherits System.Windows.Forms.Form

#Region " Controls "
    Private _components As System.ComponentModel.IContainer
    Friend HelpToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents AddCombo2 As System.Windows.Forms.ComboBox
    Friend WithEvents AddCombo3 As System.Windows.Forms.ComboBox
    Friend WithEvents AddText11 As System.Windows.Forms.TextBox
    Friend WithEvents AddText12 As System.Windows.Forms.TextBox
    Friend WithEvents AddText1 As System.Windows.Forms.TextBox
    Friend WithEvents WorkOrderNum As System.Windows.Forms.TextBox
    Friend WithEvents WorkTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GenerateNumberButton As System.Windows.Forms.Button
    Friend WithEvents CallAssignedTo As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents DateScheduled As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateCalled As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents UnitBox As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PropertyBox As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents WorkDone As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DescIssue As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DtLastPerformed As System.Windows.Forms.DateTimePicker
    Friend WithEvents DoEveryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents DtEnded As System.Windows.Forms.DateTimePicker
    Friend WithEvents DtStarted As System.Windows.Forms.DateTimePicker
    Friend WithEvents WoAmountEdit As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents InventoryIdBox As System.Windows.Forms.ComboBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ItemDescBox As System.Windows.Forms.TextBox
    Friend WithEvents InventoryNameBox As System.Windows.Forms.ComboBox
    Friend WithEvents UnitPriceEdit As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents EstimatedQuantityEdit As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents EstimatedPriceEdit As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents ActualQuantityEdit As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents ActualPriceEdit As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents Label2Item1 As System.Windows.Forms.Label
    Friend WithEvents Label2Item0 As System.Windows.Forms.Label
    Friend WithEvents Label2Item2 As System.Windows.Forms.Label
    Friend WithEvents Label2Item3 As System.Windows.Forms.Label
    Friend WithEvents Label2Item4 As System.Windows.Forms.Label
    Friend WithEvents Label2Item5 As System.Windows.Forms.Label
    Friend WithEvents Label2Item6 As System.Windows.Forms.Label
    Friend WithEvents Label3Item1 As System.Windows.Forms.Label
    Friend WithEvents PaneCaption2 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents PrintButton As System.Windows.Forms.Button
#End Region

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EntryEditForm))
        Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me.AddCombo2 = New System.Windows.Forms.ComboBox
        Me.AddCombo3 = New System.Windows.Forms.ComboBox
        Me.AddText11 = New System.Windows.Forms.TextBox
        Me.AddText12 = New System.Windows.Forms.TextBox
        Me.AddText1 = New System.Windows.Forms.TextBox
        Me.WorkOrderNum = New System.Windows.Forms.TextBox
        Me.WorkTypeCombo = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.GenerateNumberButton = New System.Windows.Forms.Button
        Me.CallAssignedTo = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.DateScheduled = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.DateCalled = New System.Windows.Forms.DateTimePicker
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.UnitBox = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.PropertyBox = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.WorkDone = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.DescIssue = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.DtLastPerformed = New System.Windows.Forms.DateTimePicker
        Me.DoEveryCombo = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.DtEnded = New System.Windows.Forms.DateTimePicker
        Me.DtStarted = New System.Windows.Forms.DateTimePicker
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.CompletedNotes = New System.Windows.Forms.TextBox
        Me.WoAmountEdit = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.BillableCheck = New System.Windows.Forms.CheckBox
        Me.PrintedCheck = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.InventoryIdBox = New System.Windows.Forms.ComboBox
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ItemDescBox = New System.Windows.Forms.TextBox
        Me.InventoryNameBox = New System.Windows.Forms.ComboBox
        Me.UnitPriceEdit = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.EstimatedQuantityEdit = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.EstimatedPriceEdit = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.ActualQuantityEdit = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.ActualPriceEdit = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.Label2Item1 = New System.Windows.Forms.Label
        Me.Label2Item0 = New System.Windows.Forms.Label
        Me.Label2Item2 = New System.Windows.Forms.Label
        Me.Label2Item3 = New System.Windows.Forms.Label
        Me.Label2Item4 = New System.Windows.Forms.Label
        Me.Label2Item5 = New System.Windows.Forms.Label
        Me.Label2Item6 = New System.Windows.Forms.Label
        Me.Label3Item1 = New System.Windows.Forms.Label
        Me.PaneCaption2 = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.CloseButton = New System.Windows.Forms.Button
        Me.SaveButton = New System.Windows.Forms.Button
        Me.PrintButton = New System.Windows.Forms.Button
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'AddCombo2
        '
        Me.AddCombo2.BackColor = System.Drawing.SystemColors.Window
        Me.AddCombo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddCombo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AddCombo2.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddCombo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AddCombo2.Items.AddRange(New Object() {StringResolver.GetString(-780147599), StringResolver.GetString(-780147712), StringResolver.GetString(-780146269), StringResolver.GetString(-780147691)})
        Me.AddCombo2.Location = New System.Drawing.Point(134, 284)
        Me.AddCombo2.Name = StringResolver.GetString(-780147688)
        Me.AddCombo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddCombo2.Size = New System.Drawing.Size(105, 22)
        Me.AddCombo2.TabIndex = 12
        '
        'AddCombo3
        '
        Me.AddCombo3.BackColor = System.Drawing.SystemColors.Window
        Me.AddCombo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddCombo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AddCombo3.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddCombo3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AddCombo3.Items.AddRange(New Object() {StringResolver.GetString(-780147658), StringResolver.GetString(-780147652), StringResolver.GetString(-780147263), StringResolver.GetString(-780147244)})
        Me.AddCombo3.Location = New System.Drawing.Point(134, 308)
        Me.AddCombo3.Name = StringResolver.GetString(-780147239)
        Me.AddCombo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddCombo3.Size = New System.Drawing.Size(105, 22)
        Me.AddCombo3.TabIndex = 13
        '
        'AddText11
        '
        Me.AddText11.AcceptsReturn = True
        Me.AddText11.BackColor = System.Drawing.SystemColors.Window
        Me.AddText11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AddText11.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddText11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AddText11.Location = New System.Drawing.Point(134, 245)
        Me.AddText11.MaxLength = 8
        Me.AddText11.Name = StringResolver.GetString(-780147209)
        Me.AddText11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddText11.Size = New System.Drawing.Size(73, 20)
        Me.AddText11.TabIndex = 10
        '
        'AddText12
        '
        Me.AddText12.AcceptsReturn = True
        Me.AddText12.BackColor = System.Drawing.SystemColors.Window
        Me.AddText12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AddText12.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddText12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AddText12.Location = New System.Drawing.Point(214, 245)
        Me.AddText12.MaxLength = 8
        Me.AddText12.Name = StringResolver.GetString(-780147323)
        Me.AddText12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddText12.Size = New System.Drawing.Size(73, 20)
        Me.AddText12.TabIndex = 11
        '
        'AddText1
        '
        Me.AddText1.AcceptsReturn = True
        Me.AddText1.BackColor = System.Drawing.SystemColors.Window
        Me.AddText1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AddText1.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddText1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AddText1.Location = New System.Drawing.Point(134, 124)
        Me.AddText1.MaxLength = 60
        Me.AddText1.Name = StringResolver.GetString(-780269924)
        Me.AddText1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddText1.Size = New System.Drawing.Size(105, 20)
        Me.AddText1.TabIndex = 6
        '
        'WorkOrderNum
        '
        Me.WorkOrderNum.AcceptsReturn = True
        Me.WorkOrderNum.BackColor = System.Drawing.SystemColors.Window
        Me.WorkOrderNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WorkOrderNum.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WorkOrderNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WorkOrderNum.Location = New System.Drawing.Point(134, 13)
        Me.WorkOrderNum.MaxLength = 15
        Me.WorkOrderNum.Name = StringResolver.GetString(-780147309)
        Me.WorkOrderNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WorkOrderNum.Size = New System.Drawing.Size(105, 20)
        Me.WorkOrderNum.TabIndex = 1
        '
        'WorkTypeCombo
        '
        Me.WorkTypeCombo.BackColor = System.Drawing.SystemColors.Window
        Me.WorkTypeCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.WorkTypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WorkTypeCombo.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WorkTypeCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WorkTypeCombo.Location = New System.Drawing.Point(134, 96)
        Me.WorkTypeCombo.Name = StringResolver.GetString(-780147282)
        Me.WorkTypeCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WorkTypeCombo.Size = New System.Drawing.Size(145, 22)
        Me.WorkTypeCombo.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(14, 311)
        Me.Label12.Name = StringResolver.GetString(-780206121)
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(41, 17)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = StringResolver.GetString(-780147270)
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(14, 287)
        Me.Label13.Name = StringResolver.GetString(-780206576)
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(41, 17)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = StringResolver.GetString(-780146409)
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(14, 192)
        Me.Label6.Name = StringResolver.GetString(-780212461)
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(89, 17)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = StringResolver.GetString(-780147382)
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(14, 216)
        Me.Label7.Name = StringResolver.GetString(-780206403)
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(114, 17)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = StringResolver.GetString(-780147358)
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(14, 245)
        Me.Label10.Name = StringResolver.GetString(-780208112)
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(105, 17)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = StringResolver.GetString(-780147335)
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(206, 245)
        Me.Label11.Name = StringResolver.GetString(-780208038)
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(9, 17)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = StringResolver.GetString(-780223739)
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(14, 69)
        Me.Label3.Name = StringResolver.GetString(-780211357)
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(83, 17)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = StringResolver.GetString(-780147428)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(14, 127)
        Me.Label4.Name = StringResolver.GetString(-780212016)
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(89, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = StringResolver.GetString(-780147424)
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(14, 13)
        Me.Label1.Name = StringResolver.GetString(-780211669)
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(89, 17)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = StringResolver.GetString(-780147400)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(14, 99)
        Me.Label2.Name = StringResolver.GetString(-780211278)
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(89, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = StringResolver.GetString(-780141866)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Location = New System.Drawing.Point(12, 36)
        Me.Panel2.Name = StringResolver.GetString(-780206217)
        Me.Panel2.Size = New System.Drawing.Size(575, 397)
        Me.Panel2.TabIndex = 44
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 6)
        Me.TabControl1.Name = StringResolver.GetString(-780231293)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(547, 377)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = StringResolver.GetString(-780231279)
        Me.TabPage1.Size = New System.Drawing.Size(539, 350)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = StringResolver.GetString(-780239028)
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GenerateNumberButton)
        Me.Panel3.Controls.Add(Me.CallAssignedTo)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.DateScheduled)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.DateCalled)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.ComboBox2)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.AddText1)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.UnitBox)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.WorkOrderNum)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Me.AddText12)
        Me.Panel3.Controls.Add(Me.WorkTypeCombo)
        Me.Panel3.Controls.Add(Me.PropertyBox)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.AddText11)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.AddCombo2)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.AddCombo3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = StringResolver.GetString(-780206265)
        Me.Panel3.Size = New System.Drawing.Size(539, 350)
        Me.Panel3.TabIndex = 0
        '
        'GenerateNumberButton
        '
        Me.GenerateNumberButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GenerateNumberButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GenerateNumberButton.Location = New System.Drawing.Point(245, 11)
        Me.GenerateNumberButton.Name = StringResolver.GetString(-780141849)
        Me.GenerateNumberButton.Size = New System.Drawing.Size(68, 21)
        Me.GenerateNumberButton.TabIndex = 2
        Me.GenerateNumberButton.Text = StringResolver.GetString(-780141840)
        Me.GenerateNumberButton.UseVisualStyleBackColor = True
        '
        'CallAssignedTo
        '
        Me.CallAssignedTo.AcceptsReturn = True
        Me.CallAssignedTo.BackColor = System.Drawing.SystemColors.Window
        Me.CallAssignedTo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CallAssignedTo.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CallAssignedTo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CallAssignedTo.Location = New System.Drawing.Point(134, 150)
        Me.CallAssignedTo.MaxLength = 60
        Me.CallAssignedTo.Name = StringResolver.GetString(-780141952)
        Me.CallAssignedTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CallAssignedTo.Size = New System.Drawing.Size(105, 20)
        Me.CallAssignedTo.TabIndex = 7
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(14, 153)
        Me.Label18.Name = StringResolver.GetString(-780141923)
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(89, 17)
        Me.Label18.TabIndex = 136
        Me.Label18.Text = StringResolver.GetString(-780141905)
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateScheduled
        '
        Me.DateScheduled.CustomFormat = StringResolver.GetString(-780265576)
        Me.DateScheduled.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateScheduled.Location = New System.Drawing.Point(134, 213)
        Me.DateScheduled.Name = StringResolver.GetString(-780145884)
        Me.DateScheduled.Size = New System.Drawing.Size(169, 20)
        Me.DateScheduled.TabIndex = 9
        Me.DateScheduled.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(14, 41)
        Me.Label5.Name = StringResolver.GetString(-780212257)
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(83, 17)
        Me.Label5.TabIndex = 134
        Me.Label5.Text = StringResolver.GetString(-780229624)
        '
        'DateCalled
        '
        Me.DateCalled.CustomFormat = StringResolver.GetString(-780265576)
        Me.DateCalled.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateCalled.Location = New System.Drawing.Point(134, 187)
        Me.DateCalled.Name = StringResolver.GetString(-780265537)
        Me.DateCalled.Size = New System.Drawing.Size(169, 20)
        Me.DateCalled.TabIndex = 8
        Me.DateCalled.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(488, 32)
        Me.ComboBox2.Name = StringResolver.GetString(-780229176)
        Me.ComboBox2.Size = New System.Drawing.Size(35, 22)
        Me.ComboBox2.TabIndex = 133
        Me.ComboBox2.Visible = False
        '
        'UnitBox
        '
        Me.UnitBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitBox.FormattingEnabled = True
        Me.UnitBox.Location = New System.Drawing.Point(134, 66)
        Me.UnitBox.Name = StringResolver.GetString(-780240806)
        Me.UnitBox.Size = New System.Drawing.Size(342, 22)
        Me.UnitBox.TabIndex = 4
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(488, 59)
        Me.ComboBox1.Name = StringResolver.GetString(-780211867)
        Me.ComboBox1.Size = New System.Drawing.Size(35, 22)
        Me.ComboBox1.TabIndex = 131
        Me.ComboBox1.Visible = False
        '
        'PropertyBox
        '
        Me.PropertyBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PropertyBox.FormattingEnabled = True
        Me.PropertyBox.Location = New System.Drawing.Point(134, 38)
        Me.PropertyBox.Name = StringResolver.GetString(-780229086)
        Me.PropertyBox.Size = New System.Drawing.Size(342, 22)
        Me.PropertyBox.TabIndex = 3
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = StringResolver.GetString(-780231373)
        Me.TabPage2.Size = New System.Drawing.Size(539, 350)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = StringResolver.GetString(-780142009)
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.WorkDone)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.DescIssue)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = StringResolver.GetString(-780239404)
        Me.Panel4.Size = New System.Drawing.Size(539, 350)
        Me.Panel4.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(13, 181)
        Me.Label17.Name = StringResolver.GetString(-780141994)
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(126, 17)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = StringResolver.GetString(-780141992)
        '
        'Button2
        '
        Me.Button2.AutoEllipsis = True
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(44, 313)
        Me.Button2.Name = StringResolver.GetString(-780231336)
        Me.Button2.Size = New System.Drawing.Size(105, 21)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = StringResolver.GetString(-780243849)
        Me.Button2.UseVisualStyleBackColor = True
        '
        'WorkDone
        '
        Me.WorkDone.AcceptsReturn = True
        Me.WorkDone.BackColor = System.Drawing.SystemColors.Window
        Me.WorkDone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WorkDone.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WorkDone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WorkDone.Location = New System.Drawing.Point(155, 181)
        Me.WorkDone.MaxLength = 100
        Me.WorkDone.Multiline = True
        Me.WorkDone.Name = StringResolver.GetString(-780141975)
        Me.WorkDone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WorkDone.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WorkDone.Size = New System.Drawing.Size(359, 153)
        Me.WorkDone.TabIndex = 17
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(13, 12)
        Me.Label15.Name = StringResolver.GetString(-780206191)
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(126, 17)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = StringResolver.GetString(-780141960)
        '
        'Button1
        '
        Me.Button1.AutoEllipsis = True
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(44, 144)
        Me.Button1.Name = StringResolver.GetString(-780213432)
        Me.Button1.Size = New System.Drawing.Size(105, 21)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = StringResolver.GetString(-780243849)
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DescIssue
        '
        Me.DescIssue.AcceptsReturn = True
        Me.DescIssue.BackColor = System.Drawing.SystemColors.Window
        Me.DescIssue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DescIssue.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescIssue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DescIssue.Location = New System.Drawing.Point(155, 12)
        Me.DescIssue.MaxLength = 100
        Me.DescIssue.Multiline = True
        Me.DescIssue.Name = StringResolver.GetString(-780142052)
        Me.DescIssue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DescIssue.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescIssue.Size = New System.Drawing.Size(359, 153)
        Me.DescIssue.TabIndex = 15
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = StringResolver.GetString(-780239598)
        Me.TabPage3.Size = New System.Drawing.Size(539, 350)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = StringResolver.GetString(-780142036)
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.DtLastPerformed)
        Me.Panel1.Controls.Add(Me.DoEveryCombo)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = StringResolver.GetString(-780211834)
        Me.Panel1.Size = New System.Drawing.Size(539, 350)
        Me.Panel1.TabIndex = 1
        '
        'DtLastPerformed
        '
        Me.DtLastPerformed.CustomFormat = StringResolver.GetString(-780265576)
        Me.DtLastPerformed.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtLastPerformed.Location = New System.Drawing.Point(139, 54)
        Me.DtLastPerformed.Name = StringResolver.GetString(-780142018)
        Me.DtLastPerformed.Size = New System.Drawing.Size(169, 20)
        Me.DtLastPerformed.TabIndex = 19
        Me.DtLastPerformed.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'DoEveryCombo
        '
        Me.DoEveryCombo.BackColor = System.Drawing.SystemColors.Window
        Me.DoEveryCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoEveryCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DoEveryCombo.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoEveryCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DoEveryCombo.Items.AddRange(New Object() {StringResolver.GetString(-780141624), StringResolver.GetString(-780228014), StringResolver.GetString(-780228093), StringResolver.GetString(-780141601), StringResolver.GetString(-780228075), StringResolver.GetString(-780141588), StringResolver.GetString(-780141574)})
        Me.DoEveryCombo.Location = New System.Drawing.Point(139, 16)
        Me.DoEveryCombo.Name = StringResolver.GetString(-780141683)
        Me.DoEveryCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DoEveryCombo.Size = New System.Drawing.Size(97, 22)
        Me.DoEveryCombo.TabIndex = 18
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(9, 59)
        Me.Label14.Name = StringResolver.GetString(-780206539)
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(92, 17)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = StringResolver.GetString(-780141672)
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(9, 19)
        Me.Label16.Name = StringResolver.GetString(-780141646)
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(92, 17)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = StringResolver.GetString(-780141756)
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = StringResolver.GetString(-780242203)
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(539, 350)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = StringResolver.GetString(-780141740)
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.DtEnded)
        Me.Panel5.Controls.Add(Me.DtStarted)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.CompletedNotes)
        Me.Panel5.Controls.Add(Me.WoAmountEdit)
        Me.Panel5.Controls.Add(Me.BillableCheck)
        Me.Panel5.Controls.Add(Me.PrintedCheck)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = StringResolver.GetString(-780242301)
        Me.Panel5.Size = New System.Drawing.Size(533, 344)
        Me.Panel5.TabIndex = 2
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(16, 67)
        Me.Label20.Name = StringResolver.GetString(-780141723)
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(92, 17)
        Me.Label20.TabIndex = 51
        Me.Label20.Text = StringResolver.GetString(-780141705)
        '
        'DtEnded
        '
        Me.DtEnded.CustomFormat = StringResolver.GetString(-780265576)
        Me.DtEnded.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtEnded.Location = New System.Drawing.Point(146, 38)
        Me.DtEnded.Name = StringResolver.GetString(-780141810)
        Me.DtEnded.Size = New System.Drawing.Size(169, 20)
        Me.DtEnded.TabIndex = 21
        Me.DtEnded.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'DtStarted
        '
        Me.DtStarted.CustomFormat = StringResolver.GetString(-780265576)
        Me.DtStarted.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtStarted.Location = New System.Drawing.Point(146, 14)
        Me.DtStarted.Name = StringResolver.GetString(-780141808)
        Me.DtStarted.Size = New System.Drawing.Size(169, 20)
        Me.DtStarted.TabIndex = 20
        Me.DtStarted.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(16, 43)
        Me.Label8.Name = StringResolver.GetString(-780207687)
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(92, 17)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = StringResolver.GetString(-780141792)
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(16, 19)
        Me.Label9.Name = StringResolver.GetString(-780207709)
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(99, 17)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = StringResolver.GetString(-780141765)
        '
        'CompletedNotes
        '
        Me.CompletedNotes.AcceptsReturn = True
        Me.CompletedNotes.BackColor = System.Drawing.SystemColors.Window
        Me.CompletedNotes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CompletedNotes.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompletedNotes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CompletedNotes.Location = New System.Drawing.Point(146, 64)
        Me.CompletedNotes.MaxLength = 255
        Me.CompletedNotes.Multiline = True
        Me.CompletedNotes.Name = StringResolver.GetString(-780142384)
        Me.CompletedNotes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CompletedNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CompletedNotes.Size = New System.Drawing.Size(337, 57)
        Me.CompletedNotes.TabIndex = 22
        '
        'WoAmountEdit
        '
        Me.WoAmountEdit.AcceptsReturn = True
        Me.WoAmountEdit.BackColor = System.Drawing.SystemColors.Window
        Me.WoAmountEdit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WoAmountEdit.Enabled = False
        Me.WoAmountEdit.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WoAmountEdit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WoAmountEdit.Location = New System.Drawing.Point(146, 127)
        Me.WoAmountEdit.MaskFormat = StringResolver.GetString(-780207652)
        Me.WoAmountEdit.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.None
        Me.WoAmountEdit.MaxLength = 14
        Me.WoAmountEdit.Name = StringResolver.GetString(-780142355)
        Me.WoAmountEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WoAmountEdit.Size = New System.Drawing.Size(73, 20)
        Me.WoAmountEdit.TabIndex = 23
        Me.WoAmountEdit.UseValidation = True
        '
        'BillableCheck
        '
        Me.BillableCheck.BackColor = System.Drawing.Color.Transparent
        Me.BillableCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.BillableCheck.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillableCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BillableCheck.Location = New System.Drawing.Point(146, 174)
        Me.BillableCheck.Name = StringResolver.GetString(-780142340)
        Me.BillableCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BillableCheck.Size = New System.Drawing.Size(80, 17)
        Me.BillableCheck.TabIndex = 25
        Me.BillableCheck.Text = StringResolver.GetString(-780142456)
        Me.BillableCheck.UseVisualStyleBackColor = False
        '
        'PrintedCheck
        '
        Me.PrintedCheck.BackColor = System.Drawing.Color.Transparent
        Me.PrintedCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintedCheck.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintedCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrintedCheck.Location = New System.Drawing.Point(146, 158)
        Me.PrintedCheck.Name = StringResolver.GetString(-780142437)
        Me.PrintedCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrintedCheck.Size = New System.Drawing.Size(80, 17)
        Me.PrintedCheck.TabIndex = 24
        Me.PrintedCheck.Text = StringResolver.GetString(-780146340)
        Me.PrintedCheck.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(16, 130)
        Me.Label19.Name = StringResolver.GetString(-780142410)
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(57, 17)
        Me.Label19.TabIndex = 45
        Me.Label19.Text = StringResolver.GetString(-780236697)
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel6)
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = StringResolver.GetString(-780239485)
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(539, 350)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = StringResolver.GetString(-780219237)
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.Controls.Add(Me.Button4)
        Me.Panel6.Controls.Add(Me.Button3)
        Me.Panel6.Controls.Add(Me.InventoryIdBox)
        Me.Panel6.Controls.Add(Me.ListView1)
        Me.Panel6.Controls.Add(Me.ItemDescBox)
        Me.Panel6.Controls.Add(Me.InventoryNameBox)
        Me.Panel6.Controls.Add(Me.UnitPriceEdit)
        Me.Panel6.Controls.Add(Me.EstimatedQuantityEdit)
        Me.Panel6.Controls.Add(Me.EstimatedPriceEdit)
        Me.Panel6.Controls.Add(Me.ActualQuantityEdit)
        Me.Panel6.Controls.Add(Me.ActualPriceEdit)
        Me.Panel6.Controls.Add(Me.Label2Item1)
        Me.Panel6.Controls.Add(Me.Label2Item0)
        Me.Panel6.Controls.Add(Me.Label2Item2)
        Me.Panel6.Controls.Add(Me.Label2Item3)
        Me.Panel6.Controls.Add(Me.Label2Item4)
        Me.Panel6.Controls.Add(Me.Label2Item5)
        Me.Panel6.Controls.Add(Me.Label2Item6)
        Me.Panel6.Controls.Add(Me.Label3Item1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = StringResolver.GetString(-780242234)
        Me.Panel6.Size = New System.Drawing.Size(533, 344)
        Me.Panel6.TabIndex = 1
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(202, 302)
        Me.Button4.Name = StringResolver.GetString(-780231236)
        Me.Button4.Size = New System.Drawing.Size(105, 28)
        Me.Button4.TabIndex = 31
        Me.Button4.Text = StringResolver.GetString(-780251016)
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(313, 302)
        Me.Button3.Name = StringResolver.GetString(-780231346)
        Me.Button3.Size = New System.Drawing.Size(105, 28)
        Me.Button3.TabIndex = 32
        Me.Button3.Text = StringResolver.GetString(-780210590)
        Me.Button3.UseVisualStyleBackColor = True
        '
        'InventoryIdBox
        '
        Me.InventoryIdBox.BackColor = System.Drawing.SystemColors.Window
        Me.InventoryIdBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.InventoryIdBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InventoryIdBox.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryIdBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InventoryIdBox.Location = New System.Drawing.Point(424, 148)
        Me.InventoryIdBox.Name = StringResolver.GetString(-780265308)
        Me.InventoryIdBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InventoryIdBox.Size = New System.Drawing.Size(29, 22)
        Me.InventoryIdBox.TabIndex = 75
        Me.InventoryIdBox.Visible = False
        '
        'ListView1
        '
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.ListView1.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(105, 19)
        Me.ListView1.Name = StringResolver.GetString(-780222752)
        Me.ListView1.Size = New System.Drawing.Size(416, 97)
        Me.ListView1.TabIndex = 26
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = StringResolver.GetString(-780142408)
        Me.ColumnHeader1.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = StringResolver.GetString(-780146407)
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = StringResolver.GetString(-780142513)
        Me.ColumnHeader3.Width = 95
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = StringResolver.GetString(-780142501)
        Me.ColumnHeader4.Width = 95
        '
        'ItemDescBox
        '
        Me.ItemDescBox.AcceptsReturn = True
        Me.ItemDescBox.BackColor = System.Drawing.SystemColors.Window
        Me.ItemDescBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ItemDescBox.Enabled = False
        Me.ItemDescBox.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemDescBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemDescBox.Location = New System.Drawing.Point(105, 173)
        Me.ItemDescBox.MaxLength = 0
        Me.ItemDescBox.Name = StringResolver.GetString(-780142475)
        Me.ItemDescBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemDescBox.Size = New System.Drawing.Size(313, 20)
        Me.ItemDescBox.TabIndex = 33
        '
        'InventoryNameBox
        '
        Me.InventoryNameBox.BackColor = System.Drawing.SystemColors.Window
        Me.InventoryNameBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.InventoryNameBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InventoryNameBox.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryNameBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InventoryNameBox.Location = New System.Drawing.Point(105, 149)
        Me.InventoryNameBox.Name = StringResolver.GetString(-780265294)
        Me.InventoryNameBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InventoryNameBox.Size = New System.Drawing.Size(313, 21)
        Me.InventoryNameBox.TabIndex = 27
        '
        'UnitPriceEdit
        '
        Me.UnitPriceEdit.AcceptsReturn = True
        Me.UnitPriceEdit.BackColor = System.Drawing.SystemColors.Window
        Me.UnitPriceEdit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitPriceEdit.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitPriceEdit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitPriceEdit.Location = New System.Drawing.Point(105, 197)
        Me.UnitPriceEdit.MaskFormat = StringResolver.GetString(-780207652)
        Me.UnitPriceEdit.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.None
        Me.UnitPriceEdit.MaxLength = 12
        Me.UnitPriceEdit.Name = StringResolver.GetString(-780269811)
        Me.UnitPriceEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitPriceEdit.Size = New System.Drawing.Size(89, 20)
        Me.UnitPriceEdit.TabIndex = 28
        Me.UnitPriceEdit.UseValidation = True
        '
        'EstimatedQuantityEdit
        '
        Me.EstimatedQuantityEdit.AcceptsReturn = True
        Me.EstimatedQuantityEdit.BackColor = System.Drawing.SystemColors.Window
        Me.EstimatedQuantityEdit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EstimatedQuantityEdit.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstimatedQuantityEdit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EstimatedQuantityEdit.Location = New System.Drawing.Point(105, 229)
        Me.EstimatedQuantityEdit.MaskFormat = StringResolver.GetString(-780247137)
        Me.EstimatedQuantityEdit.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.EstimatedQuantityEdit.MaxLength = 15
        Me.EstimatedQuantityEdit.Name = StringResolver.GetString(-780142588)
        Me.EstimatedQuantityEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EstimatedQuantityEdit.Size = New System.Drawing.Size(89, 20)
        Me.EstimatedQuantityEdit.TabIndex = 29
        Me.EstimatedQuantityEdit.Text = StringResolver.GetString(-780212037)
        Me.EstimatedQuantityEdit.UseValidation = True
        '
        'EstimatedPriceEdit
        '
        Me.EstimatedPriceEdit.AcceptsReturn = True
        Me.EstimatedPriceEdit.BackColor = System.Drawing.SystemColors.Window
        Me.EstimatedPriceEdit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EstimatedPriceEdit.Enabled = False
        Me.EstimatedPriceEdit.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstimatedPriceEdit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EstimatedPriceEdit.Location = New System.Drawing.Point(329, 229)
        Me.EstimatedPriceEdit.MaskFormat = StringResolver.GetString(-780207652)
        Me.EstimatedPriceEdit.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.None
        Me.EstimatedPriceEdit.MaxLength = 10
        Me.EstimatedPriceEdit.Name = StringResolver.GetString(-780142564)
        Me.EstimatedPriceEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EstimatedPriceEdit.Size = New System.Drawing.Size(89, 20)
        Me.EstimatedPriceEdit.TabIndex = 29
        Me.EstimatedPriceEdit.UseValidation = True
        '
        'ActualQuantityEdit
        '
        Me.ActualQuantityEdit.AcceptsReturn = True
        Me.ActualQuantityEdit.BackColor = System.Drawing.SystemColors.Window
        Me.ActualQuantityEdit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ActualQuantityEdit.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualQuantityEdit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ActualQuantityEdit.Location = New System.Drawing.Point(105, 261)
        Me.ActualQuantityEdit.MaskFormat = StringResolver.GetString(-780247137)
        Me.ActualQuantityEdit.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.ActualQuantityEdit.MaxLength = 15
        Me.ActualQuantityEdit.Name = StringResolver.GetString(-780142551)
        Me.ActualQuantityEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ActualQuantityEdit.Size = New System.Drawing.Size(89, 20)
        Me.ActualQuantityEdit.TabIndex = 39
        Me.ActualQuantityEdit.Text = StringResolver.GetString(-780212037)
        Me.ActualQuantityEdit.UseValidation = True
        '
        'ActualPriceEdit
        '
        Me.ActualPriceEdit.AcceptsReturn = True
        Me.ActualPriceEdit.BackColor = System.Drawing.SystemColors.Window
        Me.ActualPriceEdit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ActualPriceEdit.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualPriceEdit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ActualPriceEdit.Location = New System.Drawing.Point(329, 261)
        Me.ActualPriceEdit.MaskFormat = StringResolver.GetString(-780207652)
        Me.ActualPriceEdit.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.None
        Me.ActualPriceEdit.MaxLength = 10
        Me.ActualPriceEdit.Name = StringResolver.GetString(-780142142)
        Me.ActualPriceEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ActualPriceEdit.Size = New System.Drawing.Size(89, 20)
        Me.ActualPriceEdit.TabIndex = 27
        Me.ActualPriceEdit.UseValidation = True
        '
        'Label2Item1
        '
        Me.Label2Item1.BackColor = System.Drawing.Color.Transparent
        Me.Label2Item1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2Item1.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2Item1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2Item1.Location = New System.Drawing.Point(11, 176)
        Me.Label2Item1.Name = StringResolver.GetString(-780236168)
        Me.Label2Item1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2Item1.Size = New System.Drawing.Size(73, 17)
        Me.Label2Item1.TabIndex = 42
        Me.Label2Item1.Text = StringResolver.GetString(-780253938)
        '
        'Label2Item0
        '
        Me.Label2Item0.BackColor = System.Drawing.Color.Transparent
        Me.Label2Item0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2Item0.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2Item0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2Item0.Location = New System.Drawing.Point(11, 152)
        Me.Label2Item0.Name = StringResolver.GetString(-780236280)
        Me.Label2Item0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2Item0.Size = New System.Drawing.Size(33, 17)
        Me.Label2Item0.TabIndex = 41
        Me.Label2Item0.Text = StringResolver.GetString(-780142128)
        '
        'Label2Item2
        '
        Me.Label2Item2.BackColor = System.Drawing.Color.Transparent
        Me.Label2Item2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2Item2.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2Item2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2Item2.Location = New System.Drawing.Point(11, 200)
        Me.Label2Item2.Name = StringResolver.GetString(-780236264)
        Me.Label2Item2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2Item2.Size = New System.Drawing.Size(73, 17)
        Me.Label2Item2.TabIndex = 40
        Me.Label2Item2.Text = StringResolver.GetString(-780269640)
        '
        'Label2Item3
        '
        Me.Label2Item3.BackColor = System.Drawing.Color.Transparent
        Me.Label2Item3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2Item3.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2Item3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2Item3.Location = New System.Drawing.Point(11, 232)
        Me.Label2Item3.Name = StringResolver.GetString(-780236101)
        Me.Label2Item3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2Item3.Size = New System.Drawing.Size(104, 17)
        Me.Label2Item3.TabIndex = 39
        Me.Label2Item3.Text = StringResolver.GetString(-780142108)
        '
        'Label2Item4
        '
        Me.Label2Item4.BackColor = System.Drawing.Color.Transparent
        Me.Label2Item4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2Item4.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2Item4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2Item4.Location = New System.Drawing.Point(233, 229)
        Me.Label2Item4.Name = StringResolver.GetString(-780236248)
        Me.Label2Item4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2Item4.Size = New System.Drawing.Size(88, 17)
        Me.Label2Item4.TabIndex = 38
        Me.Label2Item4.Text = StringResolver.GetString(-780142086)
        Me.Label2Item4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2Item5
        '
        Me.Label2Item5.BackColor = System.Drawing.Color.Transparent
        Me.Label2Item5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2Item5.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2Item5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2Item5.Location = New System.Drawing.Point(11, 261)
        Me.Label2Item5.Name = StringResolver.GetString(-780142187)
        Me.Label2Item5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2Item5.Size = New System.Drawing.Size(97, 17)
        Me.Label2Item5.TabIndex = 37
        Me.Label2Item5.Text = StringResolver.GetString(-780142171)
        '
        'Label2Item6
        '
        Me.Label2Item6.BackColor = System.Drawing.Color.Transparent
        Me.Label2Item6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2Item6.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2Item6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2Item6.Location = New System.Drawing.Point(241, 261)
        Me.Label2Item6.Name = StringResolver.GetString(-780142148)
        Me.Label2Item6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2Item6.Size = New System.Drawing.Size(81, 17)
        Me.Label2Item6.TabIndex = 36
        Me.Label2Item6.Text = StringResolver.GetString(-780142260)
        Me.Label2Item6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3Item1
        '
        Me.Label3Item1.BackColor = System.Drawing.Color.Transparent
        Me.Label3Item1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3Item1.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3Item1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3Item1.Location = New System.Drawing.Point(11, 19)
        Me.Label3Item1.Name = StringResolver.GetString(-780142248)
        Me.Label3Item1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3Item1.Size = New System.Drawing.Size(80, 17)
        Me.Label3Item1.TabIndex = 26
        Me.Label3Item1.Text = StringResolver.GetString(-780142232)
        '
        'PaneCaption2
        '
        Me.PaneCaption2.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.PaneCaption2.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.PaneCaption2.Caption = StringResolver.GetString(-780142331)
        Me.PaneCaption2.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaneCaption2.ForeColor = System.Drawing.Color.Black
        Me.PaneCaption2.Location = New System.Drawing.Point(12, 12)
        Me.PaneCaption2.Name = StringResolver.GetString(-780229571)
        Me.PaneCaption2.Size = New System.Drawing.Size(575, 24)
        Me.PaneCaption2.TabIndex = 43
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CloseButton.Location = New System.Drawing.Point(601, 405)
        Me.CloseButton.Name = StringResolver.GetString(-780212399)
        Me.CloseButton.Size = New System.Drawing.Size(120, 28)
        Me.CloseButton.TabIndex = 36
        Me.CloseButton.Text = StringResolver.GetString(-780246271)
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SaveButton.Location = New System.Drawing.Point(601, 371)
        Me.SaveButton.Name = StringResolver.GetString(-780212372)
        Me.SaveButton.Size = New System.Drawing.Size(120, 28)
        Me.SaveButton.TabIndex = 35
        Me.SaveButton.Text = StringResolver.GetString(-780145526)
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'PrintButton
        '
        Me.PrintButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintButton.Location = New System.Drawing.Point(601, 337)
        Me.PrintButton.Name = StringResolver.GetString(-780142300)
        Me.PrintButton.Size = New System.Drawing.Size(120, 28)
        Me.PrintButton.TabIndex = 34
        Me.PrintButton.Text = StringResolver.GetString(-780145512)
        Me.PrintButton.UseVisualStyleBackColor = True
        Me.PrintButton.Visible = False
        '
        'EntryEditForm
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(733, 447)
        Me.Controls.Add(Me.PrintButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PaneCaption2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject(StringResolver.GetString(-780211974)), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 20)
        Me.Name = StringResolver.GetString(-780212644)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = StringResolver.GetString(-780265979)
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
