<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RentRoll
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RentRoll))
        Me.RecordGrid = New System.Windows.Forms.DataGridView
        Me.TenantColumn = New System.Windows.Forms.DataGridViewLinkColumn
        Me.FirstColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FourthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SecondColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ThirdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CloseButton = New System.Windows.Forms.Button
        Me.HeaderPanel = New System.Windows.Forms.Panel
        Me.FifthHeaderLabel = New System.Windows.Forms.Label
        Me.FourthHeaderLabel = New System.Windows.Forms.Label
        Me.ThirdHeaderLabel = New System.Windows.Forms.Label
        Me.SecondHeaderLabel = New System.Windows.Forms.Label
        Me.FirstHeaderLabel = New System.Windows.Forms.Label
        Me.SummaryColumnOne = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SummaryColumnTwo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SummaryColumnThree = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SummaryColumnFour = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitsLabel = New System.Windows.Forms.Label
        Me.TotalRentLabel = New System.Windows.Forms.Label
        Me.OccupancyLabel = New System.Windows.Forms.Label
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'RecordGrid
        '
        Me.RecordGrid.AllowUserToAddRows = False
        Me.RecordGrid.AllowUserToDeleteRows = False
        Me.RecordGrid.AllowUserToResizeColumns = False
        Me.RecordGrid.AllowUserToResizeRows = False
        Me.RecordGrid.BackgroundColor = System.Drawing.Color.Linen
        Me.RecordGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.RecordGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RecordGrid.ColumnHeadersVisible = False
        Me.RecordGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TenantColumn, Me.FirstColumn, Me.FourthColumn, Me.SecondColumn, Me.ThirdColumn})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RecordGrid.DefaultCellStyle = DataGridViewCellStyle7
        Me.RecordGrid.Location = New System.Drawing.Point(12, 29)
        Me.RecordGrid.MultiSelect = False
        Me.RecordGrid.Name = "RecordGrid"
        Me.RecordGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        Me.RecordGrid.RowHeadersVisible = False
        Me.RecordGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RecordGrid.ShowEditingIcon = False
        Me.RecordGrid.Size = New System.Drawing.Size(835, 381)
        Me.RecordGrid.TabIndex = 0
        '
        'TenantColumn
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.TenantColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.TenantColumn.HeaderText = "Tenant"
        Me.TenantColumn.Name = "TenantColumn"
        Me.TenantColumn.Width = 200
        '
        'FirstColumn
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.FirstColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.FirstColumn.HeaderText = "L. Date"
        Me.FirstColumn.Name = "FirstColumn"
        Me.FirstColumn.ReadOnly = True
        Me.FirstColumn.Width = 150
        '
        'FourthColumn
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.FourthColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.FourthColumn.HeaderText = "Rent"
        Me.FourthColumn.Name = "FourthColumn"
        Me.FourthColumn.ReadOnly = True
        '
        'SecondColumn
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.SecondColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.SecondColumn.HeaderText = "Monthly"
        Me.SecondColumn.Name = "SecondColumn"
        Me.SecondColumn.ReadOnly = True
        Me.SecondColumn.Width = 120
        '
        'ThirdColumn
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.ThirdColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.ThirdColumn.HeaderText = "Unit"
        Me.ThirdColumn.Name = "ThirdColumn"
        Me.ThirdColumn.ReadOnly = True
        Me.ThirdColumn.Width = 260
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(737, 422)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(112, 28)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "Close"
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
        Me.FifthHeaderLabel.Location = New System.Drawing.Point(574, 6)
        Me.FifthHeaderLabel.Name = "FifthHeaderLabel"
        Me.FifthHeaderLabel.Size = New System.Drawing.Size(134, 14)
        Me.FifthHeaderLabel.TabIndex = 4
        Me.FifthHeaderLabel.Text = "Unit"
        '
        'FourthHeaderLabel
        '
        Me.FourthHeaderLabel.AutoSize = True
        Me.FourthHeaderLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.FourthHeaderLabel.Location = New System.Drawing.Point(455, 6)
        Me.FourthHeaderLabel.Name = "FourthHeaderLabel"
        Me.FourthHeaderLabel.Size = New System.Drawing.Size(88, 14)
        Me.FourthHeaderLabel.TabIndex = 3
        Me.FourthHeaderLabel.Text = "S. Date"
        '
        'ThirdHeaderLabel
        '
        Me.ThirdHeaderLabel.AutoSize = True
        Me.ThirdHeaderLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.ThirdHeaderLabel.Location = New System.Drawing.Point(354, 6)
        Me.ThirdHeaderLabel.Name = "ThirdHeaderLabel"
        Me.ThirdHeaderLabel.Size = New System.Drawing.Size(37, 14)
        Me.ThirdHeaderLabel.TabIndex = 2
        Me.ThirdHeaderLabel.Text = "Rent"
        '
        'SecondHeaderLabel
        '
        Me.SecondHeaderLabel.AutoSize = True
        Me.SecondHeaderLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.SecondHeaderLabel.Location = New System.Drawing.Point(202, 6)
        Me.SecondHeaderLabel.Name = "SecondHeaderLabel"
        Me.SecondHeaderLabel.Size = New System.Drawing.Size(50, 14)
        Me.SecondHeaderLabel.TabIndex = 1
        Me.SecondHeaderLabel.Text = "L. Date"
        '
        'FirstHeaderLabel
        '
        Me.FirstHeaderLabel.AutoSize = True
        Me.FirstHeaderLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.FirstHeaderLabel.Location = New System.Drawing.Point(3, 6)
        Me.FirstHeaderLabel.Name = "FirstHeaderLabel"
        Me.FirstHeaderLabel.Size = New System.Drawing.Size(85, 14)
        Me.FirstHeaderLabel.TabIndex = 0
        Me.FirstHeaderLabel.Text = "Tenant"
        '
        'SummaryColumnOne
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        Me.SummaryColumnOne.DefaultCellStyle = DataGridViewCellStyle6
        Me.SummaryColumnOne.HeaderText = "L. Date"
        Me.SummaryColumnOne.Name = "SummaryColumnOne"
        Me.SummaryColumnOne.ReadOnly = True
        Me.SummaryColumnOne.Width = 150
        '
        'SummaryColumnTwo
        '
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        Me.SummaryColumnTwo.DefaultCellStyle = DataGridViewCellStyle8
        Me.SummaryColumnTwo.HeaderText = "Rent"
        Me.SummaryColumnTwo.Name = "SummaryColumnTwo"
        Me.SummaryColumnTwo.ReadOnly = True
        '
        'SummaryColumnThree
        '
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        Me.SummaryColumnThree.DefaultCellStyle = DataGridViewCellStyle9
        Me.SummaryColumnThree.HeaderText = "Monthly"
        Me.SummaryColumnThree.Name = "SummaryColumnThree"
        Me.SummaryColumnThree.ReadOnly = True
        Me.SummaryColumnThree.Width = 120
        '
        'SummaryColumnFour
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        Me.SummaryColumnFour.DefaultCellStyle = DataGridViewCellStyle10
        Me.SummaryColumnFour.HeaderText = "Unit"
        Me.SummaryColumnFour.Name = "SummaryColumnFour"
        Me.SummaryColumnFour.ReadOnly = True
        Me.SummaryColumnFour.Width = 260
        '
        'UnitsLabel
        '
        Me.UnitsLabel.AutoSize = True
        Me.UnitsLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel.Location = New System.Drawing.Point(30, 428)
        Me.UnitsLabel.Name = "UnitsLabel"
        Me.UnitsLabel.Size = New System.Drawing.Size(36, 16)
        Me.UnitsLabel.TabIndex = 3
        Me.UnitsLabel.Text = "Units"
        '
        'TotalRentLabel
        '
        Me.TotalRentLabel.AutoSize = True
        Me.TotalRentLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalRentLabel.Location = New System.Drawing.Point(143, 428)
        Me.TotalRentLabel.Name = "TotalRentLabel"
        Me.TotalRentLabel.Size = New System.Drawing.Size(36, 16)
        Me.TotalRentLabel.TabIndex = 4
        Me.TotalRentLabel.Text = "Units"
        '
        'OccupancyLabel
        '
        Me.OccupancyLabel.AutoSize = True
        Me.OccupancyLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OccupancyLabel.Location = New System.Drawing.Point(248, 428)
        Me.OccupancyLabel.Name = "OccupancyLabel"
        Me.OccupancyLabel.Size = New System.Drawing.Size(36, 16)
        Me.OccupancyLabel.TabIndex = 5
        Me.OccupancyLabel.Text = "Units"
        '
        'RentRoll
        '
        Me.AcceptButton = Me.CloseButton
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(869, 462)
        Me.Controls.Add(Me.OccupancyLabel)
        Me.Controls.Add(Me.TotalRentLabel)
        Me.Controls.Add(Me.UnitsLabel)
        Me.Controls.Add(Me.RecordGrid)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.CloseButton)
        Me.Icon = CType(ComponentResourceManager.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RentRoll"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Rent Roll"
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents RecordGrid As System.Windows.Forms.DataGridView
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents FirstHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents SecondHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents FourthHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents FifthHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents TenantColumn As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents FirstColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryColumnOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryColumnTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryColumnThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryColumnFour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitsLabel As System.Windows.Forms.Label
    Friend WithEvents TotalRentLabel As System.Windows.Forms.Label
    Friend WithEvents OccupancyLabel As System.Windows.Forms.Label

End Class
