Partial Class IncludeInfo
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Close_Button As System.Windows.Forms.Button
	Friend WithEvents Save_Button As System.Windows.Forms.Button
	Public WithEvents WarrantyWork As System.Windows.Forms.TextBox
	Public WithEvents SerialNumber As System.Windows.Forms.TextBox
	Public WithEvents ModelNumber As System.Windows.Forms.TextBox
	Public WithEvents InHouse As System.Windows.Forms.TextBox
	Public WithEvents Color As System.Windows.Forms.TextBox
	Friend WithEvents warrantyExpires As System.Windows.Forms.DateTimePicker
	Friend WithEvents Acquired As System.Windows.Forms.DateTimePicker
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.WarrantyWork = New System.Windows.Forms.TextBox
        Me.SerialNumber = New System.Windows.Forms.TextBox
        Me.ModelNumber = New System.Windows.Forms.TextBox
        Me.InHouse = New System.Windows.Forms.TextBox
        Me.Color = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Close_Button = New System.Windows.Forms.Button
        Me.Save_Button = New System.Windows.Forms.Button
        Me.warrantyExpires = New System.Windows.Forms.DateTimePicker
        Me.Acquired = New System.Windows.Forms.DateTimePicker
        Me.SuspendLayout()
        '
        'WarrantyWork
        '
        Me.WarrantyWork.AcceptsReturn = True
        Me.WarrantyWork.BackColor = System.Drawing.SystemColors.Window
        Me.WarrantyWork.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WarrantyWork.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarrantyWork.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WarrantyWork.Location = New System.Drawing.Point(134, 83)
        Me.WarrantyWork.MaxLength = 40
        Me.WarrantyWork.Name = "WarrantyWork"
        Me.WarrantyWork.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WarrantyWork.Size = New System.Drawing.Size(126, 20)
        Me.WarrantyWork.TabIndex = 3
        '
        'SerialNumber
        '
        Me.SerialNumber.AcceptsReturn = True
        Me.SerialNumber.BackColor = System.Drawing.SystemColors.Window
        Me.SerialNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SerialNumber.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SerialNumber.Location = New System.Drawing.Point(134, 120)
        Me.SerialNumber.MaxLength = 16
        Me.SerialNumber.Name = "SerialNumber"
        Me.SerialNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SerialNumber.Size = New System.Drawing.Size(126, 20)
        Me.SerialNumber.TabIndex = 4
        '
        'ModelNumber
        '
        Me.ModelNumber.AcceptsReturn = True
        Me.ModelNumber.BackColor = System.Drawing.SystemColors.Window
        Me.ModelNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ModelNumber.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModelNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ModelNumber.Location = New System.Drawing.Point(134, 148)
        Me.ModelNumber.MaxLength = 30
        Me.ModelNumber.Name = "ModelNumber"
        Me.ModelNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ModelNumber.Size = New System.Drawing.Size(126, 20)
        Me.ModelNumber.TabIndex = 5
        '
        'InHouse
        '
        Me.InHouse.AcceptsReturn = True
        Me.InHouse.BackColor = System.Drawing.SystemColors.Window
        Me.InHouse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InHouse.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InHouse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InHouse.Location = New System.Drawing.Point(134, 175)
        Me.InHouse.MaxLength = 16
        Me.InHouse.Name = "InHouse"
        Me.InHouse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InHouse.Size = New System.Drawing.Size(126, 20)
        Me.InHouse.TabIndex = 6
        '
        'Color
        '
        Me.Color.AcceptsReturn = True
        Me.Color.BackColor = System.Drawing.SystemColors.Window
        Me.Color.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Color.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Color.Location = New System.Drawing.Point(134, 212)
        Me.Color.MaxLength = 20
        Me.Color.Name = "Color"
        Me.Color.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Color.Size = New System.Drawing.Size(126, 20)
        Me.Color.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(19, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(69, 20)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Acquired:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(19, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(115, 20)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Warranty Expires:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(19, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(107, 20)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Warra. Work By:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(19, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(107, 20)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Serial Number:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(19, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(107, 19)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Model Number:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(19, 175)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(115, 20)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "In House Number:"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(19, 212)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(67, 20)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Color:"
        '
        'Close_Button
        '
        Me.Close_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Close_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Close_Button.Location = New System.Drawing.Point(163, 258)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(96, 28)
        Me.Close_Button.TabIndex = 9
        Me.Close_Button.Text = "Esci"
        Me.Close_Button.UseVisualStyleBackColor = True
        '
        'Save_Button
        '
        Me.Save_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Save_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Save_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Save_Button.Location = New System.Drawing.Point(58, 258)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(96, 28)
        Me.Save_Button.TabIndex = 8
        Me.Save_Button.Text = "Salva"
        Me.Save_Button.UseVisualStyleBackColor = True
        '
        'warrantyExpires
        '
        Me.warrantyExpires.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.warrantyExpires.Location = New System.Drawing.Point(134, 55)
        Me.warrantyExpires.Name = "warrantyExpires"
        Me.warrantyExpires.Size = New System.Drawing.Size(106, 20)
        Me.warrantyExpires.TabIndex = 38
        Me.warrantyExpires.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'Acquired
        '
        Me.Acquired.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Acquired.Location = New System.Drawing.Point(134, 18)
        Me.Acquired.Name = "Acquired"
        Me.Acquired.Size = New System.Drawing.Size(106, 20)
        Me.Acquired.TabIndex = 39
        Me.Acquired.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'IncludeInfo
        '
        Me.AcceptButton = Me.Save_Button
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.Close_Button
        Me.ClientSize = New System.Drawing.Size(285, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.Acquired)
        Me.Controls.Add(Me.warrantyExpires)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.Save_Button)
        Me.Controls.Add(Me.WarrantyWork)
        Me.Controls.Add(Me.SerialNumber)
        Me.Controls.Add(Me.ModelNumber)
        Me.Controls.Add(Me.InHouse)
        Me.Controls.Add(Me.Color)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "IncludeInfo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
