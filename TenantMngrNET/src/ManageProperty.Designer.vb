<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManageProperty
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
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ManageProperty))
        Me.TenantGrid = New System.Windows.Forms.DataGridView
        Me.TenantLinkColumn = New System.Windows.Forms.DataGridViewLinkColumn
        Me.DataColumnOne = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataColumnTwo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataColumnThree = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CloseButton = New System.Windows.Forms.Button
        Me.HeaderPanel = New System.Windows.Forms.Panel
        Me.FifthHeaderLabel = New System.Windows.Forms.Label
        Me.FourthHeaderLabel = New System.Windows.Forms.Label
        Me.ThirdHeaderLabel = New System.Windows.Forms.Label
        Me.SecondHeaderLabel = New System.Windows.Forms.Label
        Me.FirstHeaderLabel = New System.Windows.Forms.Label
        Me.AddButton = New System.Windows.Forms.Button
        Me.DeleteButton = New System.Windows.Forms.Button
        CType(Me.TenantGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TenantGrid
        '
        Me.TenantGrid.AllowUserToAddRows = False
        Me.TenantGrid.AllowUserToDeleteRows = False
        Me.TenantGrid.AllowUserToResizeColumns = False
        Me.TenantGrid.AllowUserToResizeRows = False
        Me.TenantGrid.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TenantGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.TenantGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TenantGrid.ColumnHeadersVisible = False
        Me.TenantGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TenantLinkColumn, Me.DataColumnOne, Me.DataColumnTwo, Me.DataColumnThree, Me.CountColumn})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TenantGrid.DefaultCellStyle = DataGridViewCellStyle1
        Me.TenantGrid.Location = New System.Drawing.Point(12, 29)
        Me.TenantGrid.MultiSelect = False
        Me.TenantGrid.Name = "TenantGrid"
        Me.TenantGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.TenantGrid.RowHeadersVisible = False
        Me.TenantGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TenantGrid.ShowEditingIcon = False
        Me.TenantGrid.Size = New System.Drawing.Size(835, 381)
        Me.TenantGrid.TabIndex = 0
        '
        'TenantLinkColumn
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        Me.TenantLinkColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.TenantLinkColumn.HeaderText = "Property Name"
        Me.TenantLinkColumn.Name = "TenantLinkColumn"
        Me.TenantLinkColumn.Width = 200
        '
        'DataColumnOne
        '
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        Me.DataColumnOne.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataColumnOne.HeaderText = "Building"
        Me.DataColumnOne.Name = "DataColumnOne"
        Me.DataColumnOne.ReadOnly = True
        Me.DataColumnOne.Width = 170
        '
        'DataColumnTwo
        '
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        Me.DataColumnTwo.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataColumnTwo.HeaderText = "Address:"
        Me.DataColumnTwo.Name = "DataColumnTwo"
        Me.DataColumnTwo.ReadOnly = True
        Me.DataColumnTwo.Width = 130
        '
        'DataColumnThree
        '
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        Me.DataColumnThree.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataColumnThree.HeaderText = "Type"
        Me.DataColumnThree.Name = "DataColumnThree"
        Me.DataColumnThree.ReadOnly = True
        Me.DataColumnThree.Width = 170
        '
        'CountColumn
        '
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.Black
        Me.CountColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.CountColumn.HeaderText = "# of Total Tenant"
        Me.CountColumn.Name = "CountColumn"
        Me.CountColumn.ReadOnly = True
        Me.CountColumn.Width = 150
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(737, 422)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(112, 28)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "&Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.HeaderPanel.Controls.Add(Me.FifthHeaderLabel)
        Me.HeaderPanel.Controls.Add(Me.FourthHeaderLabel)
        Me.HeaderPanel.Controls.Add(Me.ThirdHeaderLabel)
        Me.HeaderPanel.Controls.Add(Me.SecondHeaderLabel)
        Me.HeaderPanel.Controls.Add(Me.FirstHeaderLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(12, 6)
        Me.HeaderPanel.Name = "HeaderPanel"
        Me.HeaderPanel.Size = New System.Drawing.Size(835, 26)
        Me.HeaderPanel.TabIndex = 2
        '
        'FifthHeaderLabel
        '
        Me.FifthHeaderLabel.AutoSize = True
        Me.FifthHeaderLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.FifthHeaderLabel.Location = New System.Drawing.Point(672, 6)
        Me.FifthHeaderLabel.Name = "FifthHeaderLabel"
        Me.FifthHeaderLabel.Size = New System.Drawing.Size(68, 14)
        Me.FifthHeaderLabel.TabIndex = 4
        Me.FifthHeaderLabel.Text = "# of Tenant"
        '
        'FourthHeaderLabel
        '
        Me.FourthHeaderLabel.AutoSize = True
        Me.FourthHeaderLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.FourthHeaderLabel.Location = New System.Drawing.Point(504, 6)
        Me.FourthHeaderLabel.Name = "FourthHeaderLabel"
        Me.FourthHeaderLabel.Size = New System.Drawing.Size(36, 14)
        Me.FourthHeaderLabel.TabIndex = 3
        Me.FourthHeaderLabel.Text = "Type"
        '
        'ThirdHeaderLabel
        '
        Me.ThirdHeaderLabel.AutoSize = True
        Me.ThirdHeaderLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.ThirdHeaderLabel.Location = New System.Drawing.Point(375, 6)
        Me.ThirdHeaderLabel.Name = "ThirdHeaderLabel"
        Me.ThirdHeaderLabel.Size = New System.Drawing.Size(60, 14)
        Me.ThirdHeaderLabel.TabIndex = 2
        Me.ThirdHeaderLabel.Text = "Address:"
        '
        'SecondHeaderLabel
        '
        Me.SecondHeaderLabel.AutoSize = True
        Me.SecondHeaderLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.SecondHeaderLabel.Location = New System.Drawing.Point(202, 6)
        Me.SecondHeaderLabel.Name = "SecondHeaderLabel"
        Me.SecondHeaderLabel.Size = New System.Drawing.Size(56, 14)
        Me.SecondHeaderLabel.TabIndex = 1
        Me.SecondHeaderLabel.Text = "Building"
        '
        'FirstHeaderLabel
        '
        Me.FirstHeaderLabel.AutoSize = True
        Me.FirstHeaderLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.FirstHeaderLabel.Location = New System.Drawing.Point(3, 6)
        Me.FirstHeaderLabel.Name = "FirstHeaderLabel"
        Me.FirstHeaderLabel.Size = New System.Drawing.Size(40, 14)
        Me.FirstHeaderLabel.TabIndex = 0
        Me.FirstHeaderLabel.Text = "Name"
        '
        'AddButton
        '
        Me.AddButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AddButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AddButton.Location = New System.Drawing.Point(619, 422)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(112, 28)
        Me.AddButton.TabIndex = 3
        Me.AddButton.Text = "Update"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'DeleteButton
        '
        Me.DeleteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DeleteButton.Location = New System.Drawing.Point(489, 422)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(112, 28)
        Me.DeleteButton.TabIndex = 4
        Me.DeleteButton.Text = "&Delete"
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'ManageProperty
        '
        Me.AcceptButton = Me.CloseButton
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(869, 462)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.TenantGrid)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.CloseButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ManageProperty"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Manage Property"
        CType(Me.TenantGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents TenantGrid As System.Windows.Forms.DataGridView
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents FirstHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents SecondHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents FourthHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents FifthHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents TenantLinkColumn As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents DataColumnOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataColumnTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataColumnThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
