<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManageInventory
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ManageInventory))
        Me.ButtonLeft = New System.Windows.Forms.Button
        Me.ButtonCenter = New System.Windows.Forms.Button
        Me.InventoryGrid = New System.Windows.Forms.DataGridView
        Me.TenantColumn = New System.Windows.Forms.DataGridViewLinkColumn
        Me.ColumnOne = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFour = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnTwo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnThree = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HeaderPanel = New System.Windows.Forms.Panel
        Me.FifthLabel = New System.Windows.Forms.Label
        Me.FourthLabel = New System.Windows.Forms.Label
        Me.ThirdLabel = New System.Windows.Forms.Label
        Me.SecondLabel = New System.Windows.Forms.Label
        Me.FirstLabel = New System.Windows.Forms.Label
        Me.ButtonRight = New System.Windows.Forms.Button
        Me.SecondaryColumnOne = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SecondaryColumnTwo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SecondaryColumnThree = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SecondaryColumnFour = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.InventoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonLeft
        '
        Me.ButtonLeft.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonLeft.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonLeft.Location = New System.Drawing.Point(326, 423)
        Me.ButtonLeft.Name = "Button3"
        Me.ButtonLeft.Size = New System.Drawing.Size(112, 28)
        Me.ButtonLeft.TabIndex = 9
        Me.ButtonLeft.Text = "New Inventory"
        Me.ButtonLeft.UseVisualStyleBackColor = True
        '
        'ButtonCenter
        '
        Me.ButtonCenter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonCenter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCenter.Location = New System.Drawing.Point(453, 423)
        Me.ButtonCenter.Name = "Button2"
        Me.ButtonCenter.Size = New System.Drawing.Size(112, 28)
        Me.ButtonCenter.TabIndex = 8
        Me.ButtonCenter.Text = "New Supplier"
        Me.ButtonCenter.UseVisualStyleBackColor = True
        '
        'InventoryGrid
        '
        Me.InventoryGrid.AllowUserToAddRows = False
        Me.InventoryGrid.AllowUserToDeleteRows = False
        Me.InventoryGrid.AllowUserToResizeColumns = False
        Me.InventoryGrid.AllowUserToResizeRows = False
        Me.InventoryGrid.BackgroundColor = System.Drawing.Color.MintCream
        Me.InventoryGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.InventoryGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InventoryGrid.ColumnHeadersVisible = False
        Me.InventoryGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TenantColumn, Me.ColumnOne, Me.ColumnFour, Me.ColumnTwo, Me.ColumnThree})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.InventoryGrid.DefaultCellStyle = DataGridViewCellStyle5
        Me.InventoryGrid.Location = New System.Drawing.Point(12, 33)
        Me.InventoryGrid.MultiSelect = False
        Me.InventoryGrid.Name = "DataGridView1"
        Me.InventoryGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        Me.InventoryGrid.RowHeadersVisible = False
        Me.InventoryGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InventoryGrid.ShowEditingIcon = False
        Me.InventoryGrid.Size = New System.Drawing.Size(669, 381)
        Me.InventoryGrid.TabIndex = 5
        '
        'TenantColumn
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        Me.TenantColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.TenantColumn.HeaderText = "Tenant"
        Me.TenantColumn.Name = "TenantCol"
        '
        'ColumnOne
        '
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        Me.ColumnOne.DefaultCellStyle = DataGridViewCellStyle11
        Me.ColumnOne.HeaderText = "SupplierName"
        Me.ColumnOne.Name = "Column1"
        Me.ColumnOne.ReadOnly = True
        Me.ColumnOne.Width = 150
        '
        'ColumnFour
        '
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        Me.ColumnFour.DefaultCellStyle = DataGridViewCellStyle12
        Me.ColumnFour.HeaderText = "Category"
        Me.ColumnFour.Name = "Column4"
        Me.ColumnFour.ReadOnly = True
        Me.ColumnFour.Width = 150
        '
        'ColumnTwo
        '
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        Me.ColumnTwo.DefaultCellStyle = DataGridViewCellStyle13
        Me.ColumnTwo.HeaderText = "Supplier"
        Me.ColumnTwo.Name = "Column2"
        Me.ColumnTwo.ReadOnly = True
        '
        'ColumnThree
        '
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        Me.ColumnThree.DefaultCellStyle = DataGridViewCellStyle24
        Me.ColumnThree.HeaderText = "Quantity"
        Me.ColumnThree.Name = "Column3"
        Me.ColumnThree.ReadOnly = True
        Me.ColumnThree.Width = 140
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.HeaderPanel.Controls.Add(Me.FifthLabel)
        Me.HeaderPanel.Controls.Add(Me.FourthLabel)
        Me.HeaderPanel.Controls.Add(Me.ThirdLabel)
        Me.HeaderPanel.Controls.Add(Me.SecondLabel)
        Me.HeaderPanel.Controls.Add(Me.FirstLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(12, 10)
        Me.HeaderPanel.Name = "Panel1"
        Me.HeaderPanel.Size = New System.Drawing.Size(669, 26)
        Me.HeaderPanel.TabIndex = 7
        '
        'FifthLabel
        '
        Me.FifthLabel.AutoSize = True
        Me.FifthLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthLabel.ForeColor = System.Drawing.Color.White
        Me.FifthLabel.Location = New System.Drawing.Point(504, 6)
        Me.FifthLabel.Name = "Label5"
        Me.FifthLabel.Size = New System.Drawing.Size(36, 14)
        Me.FifthLabel.TabIndex = 4
        Me.FifthLabel.Text = "Quantity"
        '
        'FourthLabel
        '
        Me.FourthLabel.AutoSize = True
        Me.FourthLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthLabel.ForeColor = System.Drawing.Color.White
        Me.FourthLabel.Location = New System.Drawing.Point(404, 6)
        Me.FourthLabel.Name = "Label4"
        Me.FourthLabel.Size = New System.Drawing.Size(60, 14)
        Me.FourthLabel.TabIndex = 3
        Me.FourthLabel.Text = "Description"
        '
        'ThirdLabel
        '
        Me.ThirdLabel.AutoSize = True
        Me.ThirdLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdLabel.ForeColor = System.Drawing.Color.White
        Me.ThirdLabel.Location = New System.Drawing.Point(253, 6)
        Me.ThirdLabel.Name = "Label3"
        Me.ThirdLabel.Size = New System.Drawing.Size(51, 14)
        Me.ThirdLabel.TabIndex = 2
        Me.ThirdLabel.Text = "Supplier"
        '
        'SecondLabel
        '
        Me.SecondLabel.AutoSize = True
        Me.SecondLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondLabel.ForeColor = System.Drawing.Color.White
        Me.SecondLabel.Location = New System.Drawing.Point(105, 6)
        Me.SecondLabel.Name = "Label2"
        Me.SecondLabel.Size = New System.Drawing.Size(76, 14)
        Me.SecondLabel.TabIndex = 1
        Me.SecondLabel.Text = "Category"
        '
        'FirstLabel
        '
        Me.FirstLabel.AutoSize = True
        Me.FirstLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstLabel.ForeColor = System.Drawing.Color.White
        Me.FirstLabel.Location = New System.Drawing.Point(3, 6)
        Me.FirstLabel.Name = "Label1"
        Me.FirstLabel.Size = New System.Drawing.Size(87, 14)
        Me.FirstLabel.TabIndex = 0
        Me.FirstLabel.Text = "Tenant Details"
        '
        'ButtonRight
        '
        Me.ButtonRight.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRight.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonRight.Location = New System.Drawing.Point(571, 423)
        Me.ButtonRight.Name = "Button1"
        Me.ButtonRight.Size = New System.Drawing.Size(112, 28)
        Me.ButtonRight.TabIndex = 6
        Me.ButtonRight.Text = "Close"
        Me.ButtonRight.UseVisualStyleBackColor = True
        '
        'SecondaryColumnOne
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.SecondaryColumnOne.DefaultCellStyle = DataGridViewCellStyle1
        Me.SecondaryColumnOne.HeaderText = "SupplierName"
        Me.SecondaryColumnOne.Name = "DataGridViewTextBoxColumn1"
        Me.SecondaryColumnOne.ReadOnly = True
        Me.SecondaryColumnOne.Width = 150
        '
        'SecondaryColumnTwo
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        Me.SecondaryColumnTwo.DefaultCellStyle = DataGridViewCellStyle6
        Me.SecondaryColumnTwo.HeaderText = "Category"
        Me.SecondaryColumnTwo.Name = "DataGridViewTextBoxColumn2"
        Me.SecondaryColumnTwo.ReadOnly = True
        Me.SecondaryColumnTwo.Width = 150
        '
        'SecondaryColumnThree
        '
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        Me.SecondaryColumnThree.DefaultCellStyle = DataGridViewCellStyle19
        Me.SecondaryColumnThree.HeaderText = "Supplier"
        Me.SecondaryColumnThree.Name = "DataGridViewTextBoxColumn3"
        Me.SecondaryColumnThree.ReadOnly = True
        '
        'SecondaryColumnFour
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        Me.SecondaryColumnFour.DefaultCellStyle = DataGridViewCellStyle7
        Me.SecondaryColumnFour.HeaderText = "Quantity"
        Me.SecondaryColumnFour.Name = "DataGridViewTextBoxColumn4"
        Me.SecondaryColumnFour.ReadOnly = True
        Me.SecondaryColumnFour.Width = 140
        '
        'ManageInventory
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(695, 463)
        Me.Controls.Add(Me.ButtonLeft)
        Me.Controls.Add(Me.ButtonCenter)
        Me.Controls.Add(Me.InventoryGrid)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.ButtonRight)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ManageInventory"
        Me.Text = "Inventory"
        CType(Me.InventoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonLeft As System.Windows.Forms.Button
    Friend WithEvents ButtonCenter As System.Windows.Forms.Button
    Friend WithEvents InventoryGrid As System.Windows.Forms.DataGridView
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonRight As System.Windows.Forms.Button
    Friend WithEvents TenantColumn As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents ColumnOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondaryColumnOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondaryColumnTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondaryColumnThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondaryColumnFour As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
