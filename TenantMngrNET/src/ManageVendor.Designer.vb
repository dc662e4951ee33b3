<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManageVendor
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ManageVendor))
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.ShowAllButton = New System.Windows.Forms.Button
        Me.VendorGrid = New System.Windows.Forms.DataGridView
        Me.TenantColumn = New System.Windows.Forms.DataGridViewLinkColumn
        Me.FirstTextColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FourthTextColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SecondTextColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ThirdTextColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HeaderPanel = New System.Windows.Forms.Panel
        Me.HeaderLabel5 = New System.Windows.Forms.Label
        Me.HeaderLabel4 = New System.Windows.Forms.Label
        Me.HeaderLabel3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.HeaderLabel1 = New System.Windows.Forms.Label
        Me.CloseButton = New System.Windows.Forms.Button
        CType(Me.VendorGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'DeleteButton
        '
        Me.DeleteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DeleteButton.Location = New System.Drawing.Point(326, 423)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(112, 28)
        Me.DeleteButton.TabIndex = 9
        Me.DeleteButton.Text = "Delete"
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'ShowAllButton
        '
        Me.ShowAllButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ShowAllButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ShowAllButton.Location = New System.Drawing.Point(453, 423)
        Me.ShowAllButton.Name = "ShowAllButton"
        Me.ShowAllButton.Size = New System.Drawing.Size(112, 28)
        Me.ShowAllButton.TabIndex = 8
        Me.ShowAllButton.Text = "Add New Vendor"
        Me.ShowAllButton.UseVisualStyleBackColor = True
        '
        'VendorGrid
        '
        Me.VendorGrid.AllowUserToAddRows = False
        Me.VendorGrid.AllowUserToDeleteRows = False
        Me.VendorGrid.AllowUserToResizeColumns = False
        Me.VendorGrid.AllowUserToResizeRows = False
        Me.VendorGrid.BackgroundColor = System.Drawing.Color.Khaki
        Me.VendorGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.VendorGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VendorGrid.ColumnHeadersVisible = False
        Me.VendorGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TenantColumn, Me.FirstTextColumn, Me.FourthTextColumn, Me.SecondTextColumn, Me.ThirdTextColumn})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VendorGrid.DefaultCellStyle = DataGridViewCellStyle7
        Me.VendorGrid.Location = New System.Drawing.Point(12, 33)
        Me.VendorGrid.MultiSelect = False
        Me.VendorGrid.Name = "VendorGrid"
        Me.VendorGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.VendorGrid.RowHeadersVisible = False
        Me.VendorGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.VendorGrid.ShowEditingIcon = False
        Me.VendorGrid.Size = New System.Drawing.Size(669, 381)
        Me.VendorGrid.TabIndex = 5
        '
        'TenantColumn
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.TenantColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.TenantColumn.HeaderText = "CompanyName"
        Me.TenantColumn.Name = "TenantColumn"
        '
        'FirstTextColumn
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.FirstTextColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.FirstTextColumn.HeaderText = "VendorName"
        Me.FirstTextColumn.Name = "FirstTextColumn"
        Me.FirstTextColumn.ReadOnly = True
        Me.FirstTextColumn.Width = 150
        '
        'FourthTextColumn
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.FourthTextColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.FourthTextColumn.HeaderText = "Phone"
        Me.FourthTextColumn.Name = "FourthTextColumn"
        Me.FourthTextColumn.ReadOnly = True
        Me.FourthTextColumn.Width = 150
        '
        'SecondTextColumn
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.SecondTextColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.SecondTextColumn.HeaderText = "Tenant"
        Me.SecondTextColumn.Name = "SecondTextColumn"
        Me.SecondTextColumn.ReadOnly = True
        '
        'ThirdTextColumn
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.ThirdTextColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.ThirdTextColumn.HeaderText = "CurrentDebt"
        Me.ThirdTextColumn.Name = "ThirdTextColumn"
        Me.ThirdTextColumn.ReadOnly = True
        Me.ThirdTextColumn.Width = 140
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.HeaderPanel.Controls.Add(Me.HeaderLabel5)
        Me.HeaderPanel.Controls.Add(Me.HeaderLabel4)
        Me.HeaderPanel.Controls.Add(Me.HeaderLabel3)
        Me.HeaderPanel.Controls.Add(Me.Label2)
        Me.HeaderPanel.Controls.Add(Me.HeaderLabel1)
        Me.HeaderPanel.Location = New System.Drawing.Point(12, 10)
        Me.HeaderPanel.Name = "HeaderPanel"
        Me.HeaderPanel.Size = New System.Drawing.Size(669, 26)
        Me.HeaderPanel.TabIndex = 7
        '
        'HeaderLabel5
        '
        Me.HeaderLabel5.AutoSize = True
        Me.HeaderLabel5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel5.ForeColor = System.Drawing.Color.White
        Me.HeaderLabel5.Location = New System.Drawing.Point(504, 6)
        Me.HeaderLabel5.Name = "HeaderLabel5"
        Me.HeaderLabel5.Size = New System.Drawing.Size(76, 14)
        Me.HeaderLabel5.TabIndex = 4
        Me.HeaderLabel5.Text = "CurrentDebt"
        '
        'HeaderLabel4
        '
        Me.HeaderLabel4.AutoSize = True
        Me.HeaderLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel4.ForeColor = System.Drawing.Color.White
        Me.HeaderLabel4.Location = New System.Drawing.Point(404, 6)
        Me.HeaderLabel4.Name = "HeaderLabel4"
        Me.HeaderLabel4.Size = New System.Drawing.Size(46, 14)
        Me.HeaderLabel4.TabIndex = 3
        Me.HeaderLabel4.Text = "Tenant"
        '
        'HeaderLabel3
        '
        Me.HeaderLabel3.AutoSize = True
        Me.HeaderLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel3.ForeColor = System.Drawing.Color.White
        Me.HeaderLabel3.Location = New System.Drawing.Point(253, 6)
        Me.HeaderLabel3.Name = "HeaderLabel3"
        Me.HeaderLabel3.Size = New System.Drawing.Size(56, 14)
        Me.HeaderLabel3.TabIndex = 2
        Me.HeaderLabel3.Text = "Company"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(105, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 14)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "VendorName"
        '
        'HeaderLabel1
        '
        Me.HeaderLabel1.AutoSize = True
        Me.HeaderLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel1.ForeColor = System.Drawing.Color.White
        Me.HeaderLabel1.Location = New System.Drawing.Point(3, 6)
        Me.HeaderLabel1.Name = "HeaderLabel1"
        Me.HeaderLabel1.Size = New System.Drawing.Size(68, 14)
        Me.HeaderLabel1.TabIndex = 0
        Me.HeaderLabel1.Text = "Vendor Name"
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(571, 423)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(112, 28)
        Me.CloseButton.TabIndex = 6
        Me.CloseButton.Text = "Cancel"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'ManageVendor
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(695, 463)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.ShowAllButton)
        Me.Controls.Add(Me.VendorGrid)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.CloseButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ManageVendor"
        Me.Text = "Manage Vendors"
        CType(Me.VendorGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents ShowAllButton As System.Windows.Forms.Button
    Friend WithEvents VendorGrid As System.Windows.Forms.DataGridView
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents HeaderLabel5 As System.Windows.Forms.Label
    Friend WithEvents HeaderLabel4 As System.Windows.Forms.Label
    Friend WithEvents HeaderLabel3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HeaderLabel1 As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents TenantColumn As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents FirstTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
