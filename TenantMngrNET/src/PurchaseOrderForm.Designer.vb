Partial Class PurchaseOrderForm
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents _AddText_16 As System.Windows.Forms.TextBox
    Public WithEvents _AddText_8 As System.Windows.Forms.TextBox
    Public WithEvents _AddCombo_1 As System.Windows.Forms.ComboBox
    Public WithEvents _AddCheck_0 As System.Windows.Forms.CheckBox
    Public WithEvents _Label1_16 As System.Windows.Forms.Label
    Public WithEvents _Label1_8 As System.Windows.Forms.Label
    Public WithEvents _Label1_15 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents VendorListId As System.Windows.Forms.ComboBox
    Public WithEvents _AddText_1 As System.Windows.Forms.TextBox
    Public WithEvents _AddText_2 As System.Windows.Forms.TextBox
    Public WithEvents _AddText_3 As System.Windows.Forms.TextBox
    Public WithEvents _AddText_4 As System.Windows.Forms.TextBox
    Public WithEvents _AddText_5 As System.Windows.Forms.TextBox
    Public WithEvents VendorNameList As System.Windows.Forms.ComboBox
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _Label1_13 As System.Windows.Forms.Label
    Public WithEvents _Label1_14 As System.Windows.Forms.Label
    Friend WithEvents PaneCaption1 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents promiseDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents requireDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents orderDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PaneCaption2 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GradientLabel1 As DordeTia.Components.AppearanceClass.GradientLabel
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Description As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents ShippedViaCombo As System.Windows.Forms.ComboBox
    Public WithEvents FOBCombo As System.Windows.Forms.ComboBox
    Public WithEvents TermsCombo As System.Windows.Forms.ComboBox
    Public WithEvents ShippingText As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents OtherText As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents SalesTaxText As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents PropertyCombo As System.Windows.Forms.ComboBox
    Public WithEvents PropertyIdCombo As System.Windows.Forms.ComboBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PurchaseOrderForm))
        Me._AddText_16 = New System.Windows.Forms.TextBox
        Me._AddText_8 = New System.Windows.Forms.TextBox
        Me._AddCombo_1 = New System.Windows.Forms.ComboBox
        Me._AddCheck_0 = New System.Windows.Forms.CheckBox
        Me._Label1_16 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Label1_15 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.promiseDate = New System.Windows.Forms.DateTimePicker
        Me.requireDate = New System.Windows.Forms.DateTimePicker
        Me.orderDate = New System.Windows.Forms.DateTimePicker
        Me.VendorListId = New System.Windows.Forms.ComboBox
        Me._AddText_1 = New System.Windows.Forms.TextBox
        Me._AddText_2 = New System.Windows.Forms.TextBox
        Me._AddText_3 = New System.Windows.Forms.TextBox
        Me._AddText_4 = New System.Windows.Forms.TextBox
        Me._AddText_5 = New System.Windows.Forms.TextBox
        Me.VendorNameList = New System.Windows.Forms.ComboBox
        Me._Label4_1 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_13 = New System.Windows.Forms.Label
        Me._Label1_14 = New System.Windows.Forms.Label
        Me.PaneCaption1 = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PropertyIdCombo = New System.Windows.Forms.ComboBox
        Me.PropertyCombo = New System.Windows.Forms.ComboBox
        Me.ShippedViaCombo = New System.Windows.Forms.ComboBox
        Me.FOBCombo = New System.Windows.Forms.ComboBox
        Me.TermsCombo = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Description = New System.Windows.Forms.TextBox
        Me.PaneCaption2 = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.SalesTaxText = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.OtherText = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ShippingText = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.GradientLabel1 = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        '_AddText_16
        '
        Me._AddText_16.AcceptsReturn = True
        Me._AddText_16.BackColor = System.Drawing.SystemColors.Window
        Me._AddText_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AddText_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddText_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddText_16.Location = New System.Drawing.Point(630, 105)
        Me._AddText_16.MaxLength = 15
        Me._AddText_16.Name = "_AddText_16"
        Me._AddText_16.ReadOnly = True
        Me._AddText_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddText_16.Size = New System.Drawing.Size(105, 20)
        Me._AddText_16.TabIndex = 22
        Me._AddText_16.Text = "0"
        '
        '_AddText_8
        '
        Me._AddText_8.AcceptsReturn = True
        Me._AddText_8.BackColor = System.Drawing.SystemColors.Window
        Me._AddText_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AddText_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddText_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddText_8.Location = New System.Drawing.Point(111, 16)
        Me._AddText_8.MaxLength = 30
        Me._AddText_8.Name = "_AddText_8"
        Me._AddText_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddText_8.Size = New System.Drawing.Size(113, 20)
        Me._AddText_8.TabIndex = 1
        '
        '_AddCombo_1
        '
        Me._AddCombo_1.BackColor = System.Drawing.SystemColors.Window
        Me._AddCombo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._AddCombo_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._AddCombo_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddCombo_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddCombo_1.Items.AddRange(New Object() {"PHONE", "FAX", "MODEM", "PAGER", "CELLULAR", "EMAIL"})
        Me._AddCombo_1.Location = New System.Drawing.Point(111, 162)
        Me._AddCombo_1.Name = "_AddCombo_1"
        Me._AddCombo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddCombo_1.Size = New System.Drawing.Size(113, 22)
        Me._AddCombo_1.TabIndex = 6
        '
        '_AddCheck_0
        '
        Me._AddCheck_0.BackColor = System.Drawing.Color.Transparent
        Me._AddCheck_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._AddCheck_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddCheck_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._AddCheck_0.Location = New System.Drawing.Point(111, 190)
        Me._AddCheck_0.Name = "_AddCheck_0"
        Me._AddCheck_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddCheck_0.Size = New System.Drawing.Size(65, 17)
        Me._AddCheck_0.TabIndex = 7
        Me._AddCheck_0.Text = "Active"
        Me._AddCheck_0.UseVisualStyleBackColor = False
        '
        '_Label1_16
        '
        Me._Label1_16.BackColor = System.Drawing.Color.Transparent
        Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_16.Location = New System.Drawing.Point(545, 107)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.Size = New System.Drawing.Size(79, 17)
        Me._Label1_16.TabIndex = 40
        Me._Label1_16.Text = "Balance Due:"
        Me._Label1_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.Color.Transparent
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_8.Location = New System.Drawing.Point(13, 228)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(81, 17)
        Me._Label1_8.TabIndex = 37
        Me._Label1_8.Text = "Other Info"
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label1_15
        '
        Me._Label1_15.BackColor = System.Drawing.Color.Transparent
        Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_15.Location = New System.Drawing.Point(12, 17)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.Size = New System.Drawing.Size(100, 17)
        Me._Label1_15.TabIndex = 32
        Me._Label1_15.Text = "Vendor ID"
        Me._Label1_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_4.Location = New System.Drawing.Point(12, 163)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(65, 17)
        Me._Label1_4.TabIndex = 31
        Me._Label1_4.Text = "Cell Type"
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView1
        '
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(11, 5)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(724, 93)
        Me.ListView1.TabIndex = 18
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Item Id"
        Me.ColumnHeader1.Width = 160
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Description"
        Me.ColumnHeader2.Width = 200
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Amount"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Unit"
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Price"
        Me.ColumnHeader5.Width = 80
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.promiseDate)
        Me.Panel1.Controls.Add(Me.requireDate)
        Me.Panel1.Controls.Add(Me.orderDate)
        Me.Panel1.Controls.Add(Me.VendorListId)
        Me.Panel1.Controls.Add(Me._AddText_1)
        Me.Panel1.Controls.Add(Me._AddText_2)
        Me.Panel1.Controls.Add(Me._AddText_3)
        Me.Panel1.Controls.Add(Me._AddText_4)
        Me.Panel1.Controls.Add(Me._AddText_5)
        Me.Panel1.Controls.Add(Me.VendorNameList)
        Me.Panel1.Controls.Add(Me._Label4_1)
        Me.Panel1.Controls.Add(Me._Label1_0)
        Me.Panel1.Controls.Add(Me._Label1_1)
        Me.Panel1.Controls.Add(Me._Label1_2)
        Me.Panel1.Controls.Add(Me._Label1_3)
        Me.Panel1.Controls.Add(Me._Label1_6)
        Me.Panel1.Controls.Add(Me._Label1_7)
        Me.Panel1.Controls.Add(Me._Label1_13)
        Me.Panel1.Controls.Add(Me._Label1_14)
        Me.Panel1.Location = New System.Drawing.Point(408, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(354, 260)
        Me.Panel1.TabIndex = 56
        '
        'promiseDate
        '
        Me.promiseDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.promiseDate.Location = New System.Drawing.Point(99, 204)
        Me.promiseDate.Name = "promiseDate"
        Me.promiseDate.Size = New System.Drawing.Size(106, 20)
        Me.promiseDate.TabIndex = 17
        Me.promiseDate.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'requireDate
        '
        Me.requireDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.requireDate.Location = New System.Drawing.Point(99, 178)
        Me.requireDate.Name = "requireDate"
        Me.requireDate.Size = New System.Drawing.Size(106, 20)
        Me.requireDate.TabIndex = 16
        Me.requireDate.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'orderDate
        '
        Me.orderDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.orderDate.Location = New System.Drawing.Point(99, 152)
        Me.orderDate.Name = "orderDate"
        Me.orderDate.Size = New System.Drawing.Size(106, 20)
        Me.orderDate.TabIndex = 15
        Me.orderDate.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'VendorListId
        '
        Me.VendorListId.BackColor = System.Drawing.SystemColors.Window
        Me.VendorListId.Cursor = System.Windows.Forms.Cursors.Default
        Me.VendorListId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VendorListId.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VendorListId.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VendorListId.Location = New System.Drawing.Point(275, 15)
        Me.VendorListId.Name = "VendorListId"
        Me.VendorListId.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VendorListId.Size = New System.Drawing.Size(29, 22)
        Me.VendorListId.TabIndex = 72
        Me.VendorListId.Visible = False
        '
        '_AddText_1
        '
        Me._AddText_1.AcceptsReturn = True
        Me._AddText_1.BackColor = System.Drawing.SystemColors.Window
        Me._AddText_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AddText_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddText_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddText_1.Location = New System.Drawing.Point(100, 40)
        Me._AddText_1.MaxLength = 30
        Me._AddText_1.Name = "_AddText_1"
        Me._AddText_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddText_1.Size = New System.Drawing.Size(169, 20)
        Me._AddText_1.TabIndex = 10
        '
        '_AddText_2
        '
        Me._AddText_2.AcceptsReturn = True
        Me._AddText_2.BackColor = System.Drawing.SystemColors.Window
        Me._AddText_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AddText_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddText_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddText_2.Location = New System.Drawing.Point(100, 66)
        Me._AddText_2.MaxLength = 30
        Me._AddText_2.Name = "_AddText_2"
        Me._AddText_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddText_2.Size = New System.Drawing.Size(169, 20)
        Me._AddText_2.TabIndex = 11
        '
        '_AddText_3
        '
        Me._AddText_3.AcceptsReturn = True
        Me._AddText_3.BackColor = System.Drawing.SystemColors.Window
        Me._AddText_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AddText_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddText_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddText_3.Location = New System.Drawing.Point(100, 92)
        Me._AddText_3.MaxLength = 30
        Me._AddText_3.Name = "_AddText_3"
        Me._AddText_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddText_3.Size = New System.Drawing.Size(105, 20)
        Me._AddText_3.TabIndex = 12
        '
        '_AddText_4
        '
        Me._AddText_4.AcceptsReturn = True
        Me._AddText_4.BackColor = System.Drawing.SystemColors.Window
        Me._AddText_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AddText_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddText_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddText_4.Location = New System.Drawing.Point(100, 118)
        Me._AddText_4.MaxLength = 2
        Me._AddText_4.Name = "_AddText_4"
        Me._AddText_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddText_4.Size = New System.Drawing.Size(33, 20)
        Me._AddText_4.TabIndex = 13
        '
        '_AddText_5
        '
        Me._AddText_5.AcceptsReturn = True
        Me._AddText_5.BackColor = System.Drawing.SystemColors.Window
        Me._AddText_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AddText_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddText_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddText_5.Location = New System.Drawing.Point(140, 118)
        Me._AddText_5.MaxLength = 11
        Me._AddText_5.Name = "_AddText_5"
        Me._AddText_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddText_5.Size = New System.Drawing.Size(65, 20)
        Me._AddText_5.TabIndex = 14
        '
        'VendorNameList
        '
        Me.VendorNameList.BackColor = System.Drawing.SystemColors.Window
        Me.VendorNameList.Cursor = System.Windows.Forms.Cursors.Default
        Me.VendorNameList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VendorNameList.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VendorNameList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VendorNameList.Location = New System.Drawing.Point(100, 16)
        Me.VendorNameList.Name = "VendorNameList"
        Me.VendorNameList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VendorNameList.Size = New System.Drawing.Size(169, 22)
        Me.VendorNameList.TabIndex = 9
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_1.Location = New System.Drawing.Point(132, 118)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(9, 17)
        Me._Label4_1.TabIndex = 71
        Me._Label4_1.Text = "-"
        Me._Label4_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(12, 16)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(81, 17)
        Me._Label1_0.TabIndex = 70
        Me._Label1_0.Text = "Vendor Name"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(12, 40)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(81, 17)
        Me._Label1_1.TabIndex = 69
        Me._Label1_1.Text = "Address 1"
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(13, 66)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(81, 17)
        Me._Label1_2.TabIndex = 68
        Me._Label1_2.Text = "Address 2"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(13, 92)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(81, 17)
        Me._Label1_3.TabIndex = 67
        Me._Label1_3.Text = "City"
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.Transparent
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_6.Location = New System.Drawing.Point(12, 153)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(81, 17)
        Me._Label1_6.TabIndex = 66
        Me._Label1_6.Text = "Order Date"
        Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.Transparent
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_7.Location = New System.Drawing.Point(12, 178)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(81, 17)
        Me._Label1_7.TabIndex = 65
        Me._Label1_7.Text = "Require Date"
        Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label1_13
        '
        Me._Label1_13.BackColor = System.Drawing.Color.Transparent
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_13.Location = New System.Drawing.Point(12, 118)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(81, 17)
        Me._Label1_13.TabIndex = 64
        Me._Label1_13.Text = "Zip Code"
        Me._Label1_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label1_14
        '
        Me._Label1_14.BackColor = System.Drawing.Color.Transparent
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_14.Location = New System.Drawing.Point(12, 204)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(81, 17)
        Me._Label1_14.TabIndex = 63
        Me._Label1_14.Text = "Promised Date"
        Me._Label1_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaneCaption1
        '
        Me.PaneCaption1.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.PaneCaption1.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.PaneCaption1.Caption = "2. Order Information"
        Me.PaneCaption1.Font = New System.Drawing.Font("Verdana", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaneCaption1.ForeColor = System.Drawing.Color.Black
        Me.PaneCaption1.Location = New System.Drawing.Point(408, 12)
        Me.PaneCaption1.Name = "PaneCaption1"
        Me.PaneCaption1.Size = New System.Drawing.Size(354, 24)
        Me.PaneCaption1.TabIndex = 55
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.PropertyIdCombo)
        Me.Panel2.Controls.Add(Me.PropertyCombo)
        Me.Panel2.Controls.Add(Me.ShippedViaCombo)
        Me.Panel2.Controls.Add(Me.FOBCombo)
        Me.Panel2.Controls.Add(Me.TermsCombo)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Description)
        Me.Panel2.Controls.Add(Me._AddText_8)
        Me.Panel2.Controls.Add(Me._Label1_15)
        Me.Panel2.Controls.Add(Me._Label1_4)
        Me.Panel2.Controls.Add(Me._Label1_8)
        Me.Panel2.Controls.Add(Me._AddCheck_0)
        Me.Panel2.Controls.Add(Me._AddCombo_1)
        Me.Panel2.Location = New System.Drawing.Point(12, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(390, 260)
        Me.Panel2.TabIndex = 58
        '
        'PropertyIdCombo
        '
        Me.PropertyIdCombo.BackColor = System.Drawing.SystemColors.Window
        Me.PropertyIdCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PropertyIdCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PropertyIdCombo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyIdCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PropertyIdCombo.Location = New System.Drawing.Point(83, 226)
        Me.PropertyIdCombo.Name = "PropertyIdCombo"
        Me.PropertyIdCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PropertyIdCombo.Size = New System.Drawing.Size(22, 22)
        Me.PropertyIdCombo.TabIndex = 50
        Me.PropertyIdCombo.Visible = False
        '
        'PropertyCombo
        '
        Me.PropertyCombo.BackColor = System.Drawing.SystemColors.Window
        Me.PropertyCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PropertyCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PropertyCombo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PropertyCombo.Location = New System.Drawing.Point(111, 226)
        Me.PropertyCombo.Name = "PropertyCombo"
        Me.PropertyCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PropertyCombo.Size = New System.Drawing.Size(274, 22)
        Me.PropertyCombo.TabIndex = 49
        '
        'ShippedViaCombo
        '
        Me.ShippedViaCombo.BackColor = System.Drawing.SystemColors.Window
        Me.ShippedViaCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShippedViaCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShippedViaCombo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShippedViaCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ShippedViaCombo.Items.AddRange(New Object() {"Net 30", "Net 60", "Net 90", "2% 5 Net 15", "Other"})
        Me.ShippedViaCombo.Location = New System.Drawing.Point(111, 66)
        Me.ShippedViaCombo.Name = "ShippedViaCombo"
        Me.ShippedViaCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShippedViaCombo.Size = New System.Drawing.Size(113, 22)
        Me.ShippedViaCombo.TabIndex = 3
        '
        'FOBCombo
        '
        Me.FOBCombo.BackColor = System.Drawing.SystemColors.Window
        Me.FOBCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.FOBCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FOBCombo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FOBCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FOBCombo.Items.AddRange(New Object() {"Origin", "Other"})
        Me.FOBCombo.Location = New System.Drawing.Point(111, 94)
        Me.FOBCombo.Name = "FOBCombo"
        Me.FOBCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FOBCombo.Size = New System.Drawing.Size(113, 22)
        Me.FOBCombo.TabIndex = 4
        '
        'TermsCombo
        '
        Me.TermsCombo.BackColor = System.Drawing.SystemColors.Window
        Me.TermsCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.TermsCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TermsCombo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TermsCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TermsCombo.Items.AddRange(New Object() {"Ground", "2nd Day", "Next Day", "Freight", "Pick Up"})
        Me.TermsCombo.Location = New System.Drawing.Point(111, 122)
        Me.TermsCombo.Name = "TermsCombo"
        Me.TermsCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TermsCombo.Size = New System.Drawing.Size(113, 22)
        Me.TermsCombo.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(14, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(80, 17)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Shipping Via"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(14, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(80, 17)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "FOB Terms"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(12, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(80, 17)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Terms"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(14, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(65, 17)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Description"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Description
        '
        Me.Description.AcceptsReturn = True
        Me.Description.BackColor = System.Drawing.SystemColors.Window
        Me.Description.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Description.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Description.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Description.Location = New System.Drawing.Point(111, 39)
        Me.Description.MaxLength = 255
        Me.Description.Name = "Description"
        Me.Description.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Description.Size = New System.Drawing.Size(274, 20)
        Me.Description.TabIndex = 2
        '
        'PaneCaption2
        '
        Me.PaneCaption2.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.PaneCaption2.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.PaneCaption2.Caption = "1. Vendor's Information"
        Me.PaneCaption2.Font = New System.Drawing.Font("Verdana", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaneCaption2.ForeColor = System.Drawing.Color.Black
        Me.PaneCaption2.Location = New System.Drawing.Point(12, 12)
        Me.PaneCaption2.Name = "PaneCaption2"
        Me.PaneCaption2.Size = New System.Drawing.Size(390, 24)
        Me.PaneCaption2.TabIndex = 57
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.SalesTaxText)
        Me.Panel3.Controls.Add(Me.OtherText)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.ShippingText)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.ListView1)
        Me.Panel3.Controls.Add(Me._AddText_16)
        Me.Panel3.Controls.Add(Me._Label1_16)
        Me.Panel3.Location = New System.Drawing.Point(12, 326)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(750, 140)
        Me.Panel3.TabIndex = 60
        '
        'SalesTaxText
        '
        Me.SalesTaxText.BackColor = System.Drawing.SystemColors.Window
        Me.SalesTaxText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SalesTaxText.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesTaxText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SalesTaxText.Location = New System.Drawing.Point(305, 106)
        Me.SalesTaxText.MaskFormat = "0.00"
        Me.SalesTaxText.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.SalesTaxText.MaxLength = 4
        Me.SalesTaxText.Name = "SalesTaxText"
        Me.SalesTaxText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SalesTaxText.Size = New System.Drawing.Size(69, 20)
        Me.SalesTaxText.TabIndex = 20
        Me.SalesTaxText.Text = "0"
        Me.SalesTaxText.UseValidation = True
        '
        'OtherText
        '
        Me.OtherText.BackColor = System.Drawing.SystemColors.Window
        Me.OtherText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OtherText.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OtherText.Location = New System.Drawing.Point(455, 104)
        Me.OtherText.MaskFormat = "0.00"
        Me.OtherText.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Normal
        Me.OtherText.MaxLength = 15
        Me.OtherText.Name = "OtherText"
        Me.OtherText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OtherText.Size = New System.Drawing.Size(74, 20)
        Me.OtherText.TabIndex = 21
        Me.OtherText.Text = "0"
        Me.OtherText.UseValidation = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(220, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(79, 17)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "Sales Tax:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(407, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(42, 17)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Other:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShippingText
        '
        Me.ShippingText.BackColor = System.Drawing.SystemColors.Window
        Me.ShippingText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShippingText.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShippingText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ShippingText.Location = New System.Drawing.Point(118, 105)
        Me.ShippingText.MaskFormat = "0.00"
        Me.ShippingText.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Normal
        Me.ShippingText.MaxLength = 15
        Me.ShippingText.Name = "ShippingText"
        Me.ShippingText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShippingText.Size = New System.Drawing.Size(71, 20)
        Me.ShippingText.TabIndex = 19
        Me.ShippingText.Text = "0"
        Me.ShippingText.UseValidation = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(14, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(113, 17)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "Shipping Charges:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GradientLabel1
        '
        Me.GradientLabel1.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.GradientLabel1.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.GradientLabel1.Caption = "4. Order Items"
        Me.GradientLabel1.Font = New System.Drawing.Font("Verdana", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientLabel1.ForeColor = System.Drawing.Color.Black
        Me.GradientLabel1.Location = New System.Drawing.Point(12, 302)
        Me.GradientLabel1.Name = "GradientLabel1"
        Me.GradientLabel1.Size = New System.Drawing.Size(750, 24)
        Me.GradientLabel1.TabIndex = 59
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(637, 472)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(125, 27)
        Me.Button1.TabIndex = 25
        Me.Button1.Text = "Cancel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(506, 472)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(125, 27)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "Save and Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(353, 472)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(125, 27)
        Me.Button3.TabIndex = 23
        Me.Button3.Text = "Copy and Exit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PurchaseOrderForm
        '
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(779, 508)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GradientLabel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PaneCaption2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PaneCaption1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 19)
        Me.Name = "VendorAddForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "Vendor Add"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
