<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManageUnits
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ManageUnits))
        Me.UnitGrid = New System.Windows.Forms.DataGridView
        Me.tenantLinkColumn = New System.Windows.Forms.DataGridViewLinkColumn
        Me.nameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.notesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.amountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CloseButton = New System.Windows.Forms.Button
        Me.HeaderPanel = New System.Windows.Forms.Panel
        Me.fifthHeaderLabel = New System.Windows.Forms.Label
        Me.fourthHeaderLabel = New System.Windows.Forms.Label
        Me.thirdHeaderLabel = New System.Windows.Forms.Label
        Me.secondHeaderLabel = New System.Windows.Forms.Label
        Me.leadingHeaderLabel = New System.Windows.Forms.Label
        Me.addButton = New System.Windows.Forms.Button
        Me.deleteButton = New System.Windows.Forms.Button
        CType(Me.UnitGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'UnitGrid
        '
        Me.UnitGrid.AllowUserToAddRows = False
        Me.UnitGrid.AllowUserToDeleteRows = False
        Me.UnitGrid.AllowUserToResizeColumns = False
        Me.UnitGrid.AllowUserToResizeRows = False
        Me.UnitGrid.BackgroundColor = System.Drawing.Color.NavajoWhite
        Me.UnitGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.UnitGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UnitGrid.ColumnHeadersVisible = False
        Me.UnitGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tenantLinkColumn, Me.nameColumn, Me.notesColumn, Me.amountColumn, Me.dateColumn})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UnitGrid.DefaultCellStyle = DataGridViewCellStyle1
        Me.UnitGrid.Location = New System.Drawing.Point(12, 29)
        Me.UnitGrid.MultiSelect = False
        Me.UnitGrid.Name = "DataGridView1"
        Me.UnitGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        Me.UnitGrid.RowHeadersVisible = False
        Me.UnitGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UnitGrid.ShowEditingIcon = False
        Me.UnitGrid.Size = New System.Drawing.Size(835, 381)
        Me.UnitGrid.TabIndex = 0
        '
        'tenantLinkColumn
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.tenantLinkColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.tenantLinkColumn.HeaderText = "Please Select A Unit from this column and Press the link to View Or Manage it"
        Me.tenantLinkColumn.Name = "TenantCol"
        Me.tenantLinkColumn.Width = 200
        '
        'nameColumn
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.nameColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.nameColumn.HeaderText = "Unit Code"
        Me.nameColumn.Name = "Column1"
        Me.nameColumn.ReadOnly = True
        Me.nameColumn.Width = 150
        '
        'notesColumn
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.notesColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.notesColumn.HeaderText = "DateIn"
        Me.notesColumn.Name = "Column4"
        Me.notesColumn.ReadOnly = True
        '
        'amountColumn
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.amountColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.amountColumn.HeaderText = "Visit Date"
        Me.amountColumn.Name = "Column2"
        Me.amountColumn.ReadOnly = True
        Me.amountColumn.Width = 120
        '
        'dateColumn
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        Me.dateColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.dateColumn.HeaderText = "DamageFound"
        Me.dateColumn.Name = "Column3"
        Me.dateColumn.ReadOnly = True
        Me.dateColumn.Width = 260
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(737, 422)
        Me.CloseButton.Name = "Button1"
        Me.CloseButton.Size = New System.Drawing.Size(112, 28)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.HeaderPanel.Controls.Add(Me.fifthHeaderLabel)
        Me.HeaderPanel.Controls.Add(Me.fourthHeaderLabel)
        Me.HeaderPanel.Controls.Add(Me.thirdHeaderLabel)
        Me.HeaderPanel.Controls.Add(Me.secondHeaderLabel)
        Me.HeaderPanel.Controls.Add(Me.leadingHeaderLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(12, 6)
        Me.HeaderPanel.Name = "Panel1"
        Me.HeaderPanel.Size = New System.Drawing.Size(835, 26)
        Me.HeaderPanel.TabIndex = 2
        '
        'fifthHeaderLabel
        '
        Me.fifthHeaderLabel.AutoSize = True
        Me.fifthHeaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fifthHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.fifthHeaderLabel.Location = New System.Drawing.Point(574, 6)
        Me.fifthHeaderLabel.Name = "Label5"
        Me.fifthHeaderLabel.Size = New System.Drawing.Size(76, 14)
        Me.fifthHeaderLabel.TabIndex = 4
        Me.fifthHeaderLabel.Text = "DamageFound"
        '
        'fourthHeaderLabel
        '
        Me.fourthHeaderLabel.AutoSize = True
        Me.fourthHeaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fourthHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.fourthHeaderLabel.Location = New System.Drawing.Point(455, 6)
        Me.fourthHeaderLabel.Name = "Label4"
        Me.fourthHeaderLabel.Size = New System.Drawing.Size(88, 14)
        Me.fourthHeaderLabel.TabIndex = 3
        Me.fourthHeaderLabel.Text = "Unit Code Page"
        '
        'thirdHeaderLabel
        '
        Me.thirdHeaderLabel.AutoSize = True
        Me.thirdHeaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thirdHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.thirdHeaderLabel.Location = New System.Drawing.Point(354, 6)
        Me.thirdHeaderLabel.Name = "Label3"
        Me.thirdHeaderLabel.Size = New System.Drawing.Size(37, 14)
        Me.thirdHeaderLabel.TabIndex = 2
        Me.thirdHeaderLabel.Text = "DateIn"
        '
        'secondHeaderLabel
        '
        Me.secondHeaderLabel.AutoSize = True
        Me.secondHeaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.secondHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.secondHeaderLabel.Location = New System.Drawing.Point(202, 6)
        Me.secondHeaderLabel.Name = "Label2"
        Me.secondHeaderLabel.Size = New System.Drawing.Size(50, 14)
        Me.secondHeaderLabel.TabIndex = 1
        Me.secondHeaderLabel.Text = "Unit Code"
        '
        'leadingHeaderLabel
        '
        Me.leadingHeaderLabel.AutoSize = True
        Me.leadingHeaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.leadingHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.leadingHeaderLabel.Location = New System.Drawing.Point(3, 6)
        Me.leadingHeaderLabel.Name = "Label1"
        Me.leadingHeaderLabel.Size = New System.Drawing.Size(85, 14)
        Me.leadingHeaderLabel.TabIndex = 0
        Me.leadingHeaderLabel.Text = "Property Name"
        '
        'addButton
        '
        Me.addButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.addButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.addButton.Location = New System.Drawing.Point(619, 422)
        Me.addButton.Name = "Button2"
        Me.addButton.Size = New System.Drawing.Size(112, 28)
        Me.addButton.TabIndex = 3
        Me.addButton.Text = "Manage Unit"
        Me.addButton.UseVisualStyleBackColor = True
        '
        'deleteButton
        '
        Me.deleteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deleteButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.deleteButton.Location = New System.Drawing.Point(489, 422)
        Me.deleteButton.Name = "Button3"
        Me.deleteButton.Size = New System.Drawing.Size(112, 28)
        Me.deleteButton.TabIndex = 4
        Me.deleteButton.Text = "Delete Unit"
        Me.deleteButton.UseVisualStyleBackColor = True
        '
        'ManageUnits
        '
        Me.AcceptButton = Me.CloseButton
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(869, 462)
        Me.Controls.Add(Me.deleteButton)
        Me.Controls.Add(Me.addButton)
        Me.Controls.Add(Me.UnitGrid)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.CloseButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ManageUnits"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Manage Units"
        CType(Me.UnitGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents UnitGrid As System.Windows.Forms.DataGridView
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents leadingHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents thirdHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents secondHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents addButton As System.Windows.Forms.Button
    Friend WithEvents fourthHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents fifthHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents tenantLinkColumn As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents nameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents notesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents deleteButton As System.Windows.Forms.Button
End Class
