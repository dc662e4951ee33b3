<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RentChange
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

    Friend WithEvents TypeCombo As System.Windows.Forms.ComboBox
    Public WithEvents RentAmt As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Increase As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Decrease As System.Windows.Forms.Button
    Friend WithEvents NoteBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AmountRadio As System.Windows.Forms.RadioButton
    Public WithEvents Percent As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents PercentRadio As System.Windows.Forms.RadioButton
    Public WithEvents Line1 As System.Windows.Forms.Label
    Friend WithEvents FloorplanCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Balloon As DevComponents.DotNetBar.BalloonTip

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RentChange))
        Me.TypeCombo = New System.Windows.Forms.ComboBox
        Me.RentAmt = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.Increase = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me.Decrease = New System.Windows.Forms.Button
        Me.NoteBox = New System.Windows.Forms.TextBox
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.AmountRadio = New System.Windows.Forms.RadioButton
        Me.Percent = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.PercentRadio = New System.Windows.Forms.RadioButton
        Me.Line1 = New System.Windows.Forms.Label
        Me.FloorplanCombo = New System.Windows.Forms.ComboBox
        Me.Balloon = New DevComponents.DotNetBar.BalloonTip
        Me.SuspendLayout()
        '
        'TypeCombo
        '
        Me.Balloon.SetBalloonCaption(Me.TypeCombo, StringResolver.GetString(-780261817))
        Me.Balloon.SetBalloonText(Me.TypeCombo, StringResolver.GetString(-780261796))
        Me.TypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeCombo.DropDownWidth = 269
        Me.TypeCombo.Location = New System.Drawing.Point(23, 22)
        Me.TypeCombo.Name = StringResolver.GetString(-780261433)
        Me.TypeCombo.Size = New System.Drawing.Size(269, 21)
        Me.TypeCombo.TabIndex = 112
        '
        'RentAmt
        '
        Me.RentAmt.AcceptsReturn = True
        Me.RentAmt.BackColor = System.Drawing.SystemColors.Window
        Me.Balloon.SetBalloonCaption(Me.RentAmt, StringResolver.GetString(-780261421))
        Me.Balloon.SetBalloonText(Me.RentAmt, StringResolver.GetString(-780261393))
        Me.RentAmt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RentAmt.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RentAmt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RentAmt.Location = New System.Drawing.Point(225, 96)
        Me.RentAmt.MaskFormat = StringResolver.GetString(-780207652)
        Me.RentAmt.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Currency
        Me.RentAmt.MaxLength = 5
        Me.RentAmt.Name = StringResolver.GetString(-780261454)
        Me.RentAmt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RentAmt.Size = New System.Drawing.Size(57, 20)
        Me.RentAmt.TabIndex = 111
        Me.RentAmt.Text = StringResolver.GetString(-780207621)
        Me.RentAmt.UseValidation = True
        '
        'Increase
        '
        Me.Increase.BackColor = System.Drawing.SystemColors.Control
        Me.Balloon.SetBalloonCaption(Me.Increase, StringResolver.GetString(-780261564))
        Me.Balloon.SetBalloonText(Me.Increase, StringResolver.GetString(-780261538))
        Me.Increase.Cursor = System.Windows.Forms.Cursors.Default
        Me.Increase.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Increase.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Increase.Image = CType(resources.GetObject(StringResolver.GetString(-780262190)), System.Drawing.Image)
        Me.Increase.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Increase.Location = New System.Drawing.Point(14, 260)
        Me.Increase.Name = StringResolver.GetString(-780262161)
        Me.Increase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Increase.Size = New System.Drawing.Size(106, 28)
        Me.Increase.TabIndex = 108
        Me.Increase.Text = StringResolver.GetString(-780262146)
        Me.Increase.UseVisualStyleBackColor = True
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Balloon.SetBalloonCaption(Me.Command2, StringResolver.GetString(-780238033))
        Me.Balloon.SetBalloonText(Me.Command2, StringResolver.GetString(-780261047))
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Command2.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Command2.Location = New System.Drawing.Point(244, 260)
        Me.Command2.Name = StringResolver.GetString(-780226780)
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(107, 28)
        Me.Command2.TabIndex = 110
        Me.Command2.Text = StringResolver.GetString(-780211646)
        Me.Command2.UseVisualStyleBackColor = True
        '
        'Decrease
        '
        Me.Decrease.BackColor = System.Drawing.SystemColors.Control
        Me.Balloon.SetBalloonCaption(Me.Decrease, StringResolver.GetString(-780262257))
        Me.Balloon.SetBalloonText(Me.Decrease, StringResolver.GetString(-780262247))
        Me.Decrease.Cursor = System.Windows.Forms.Cursors.Default
        Me.Decrease.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Decrease.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Decrease.Image = CType(resources.GetObject(StringResolver.GetString(-780262371)), System.Drawing.Image)
        Me.Decrease.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Decrease.Location = New System.Drawing.Point(129, 260)
        Me.Decrease.Name = StringResolver.GetString(-780262346)
        Me.Decrease.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Decrease.Size = New System.Drawing.Size(107, 28)
        Me.Decrease.TabIndex = 109
        Me.Decrease.Text = StringResolver.GetString(-780262343)
        Me.Decrease.UseVisualStyleBackColor = True
        '
        'NoteBox
        '
        Me.Balloon.SetBalloonCaption(Me.NoteBox, StringResolver.GetString(-780242119))
        Me.Balloon.SetBalloonText(Me.NoteBox, StringResolver.GetString(-780261930))
        Me.NoteBox.Location = New System.Drawing.Point(90, 177)
        Me.NoteBox.Multiline = True
        Me.NoteBox.Name = StringResolver.GetString(-780211376)
        Me.NoteBox.Size = New System.Drawing.Size(260, 56)
        Me.NoteBox.TabIndex = 107
        '
        'CaptionLabel
        '
        Me.CaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel.Location = New System.Drawing.Point(23, 177)
        Me.CaptionLabel.Name = StringResolver.GetString(-780211669)
        Me.CaptionLabel.Size = New System.Drawing.Size(120, 27)
        Me.CaptionLabel.TabIndex = 106
        Me.CaptionLabel.Text = StringResolver.GetString(-780261994)
        '
        'AmountRadio
        '
        Me.AmountRadio.BackColor = System.Drawing.Color.Transparent
        Me.Balloon.SetBalloonCaption(Me.AmountRadio, StringResolver.GetString(-780261992))
        Me.Balloon.SetBalloonText(Me.AmountRadio, StringResolver.GetString(-780261967))
        Me.AmountRadio.Location = New System.Drawing.Point(23, 86)
        Me.AmountRadio.Name = StringResolver.GetString(-780262031)
        Me.AmountRadio.Size = New System.Drawing.Size(211, 28)
        Me.AmountRadio.TabIndex = 102
        Me.AmountRadio.Text = StringResolver.GetString(-780262132)
        Me.AmountRadio.UseVisualStyleBackColor = False
        '
        'Percent
        '
        Me.Percent.AcceptsReturn = True
        Me.Percent.BackColor = System.Drawing.SystemColors.Window
        Me.Balloon.SetBalloonCaption(Me.Percent, StringResolver.GetString(-780262102))
        Me.Balloon.SetBalloonText(Me.Percent, StringResolver.GetString(-780256569))
        Me.Percent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Percent.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Percent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Percent.Location = New System.Drawing.Point(225, 132)
        Me.Percent.MaskFormat = StringResolver.GetString(-780256629)
        Me.Percent.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Percent
        Me.Percent.MaxLength = 5
        Me.Percent.Name = StringResolver.GetString(-780256609)
        Me.Percent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Percent.Size = New System.Drawing.Size(57, 20)
        Me.Percent.TabIndex = 104
        Me.Percent.Text = StringResolver.GetString(-780207621)
        Me.Percent.UseValidation = True
        '
        'PercentRadio
        '
        Me.PercentRadio.BackColor = System.Drawing.Color.Transparent
        Me.Balloon.SetBalloonCaption(Me.PercentRadio, StringResolver.GetString(-780256607))
        Me.Balloon.SetBalloonText(Me.PercentRadio, StringResolver.GetString(-780256700))
        Me.PercentRadio.Checked = True
        Me.PercentRadio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PercentRadio.Location = New System.Drawing.Point(23, 123)
        Me.PercentRadio.Name = StringResolver.GetString(-780256765)
        Me.PercentRadio.Size = New System.Drawing.Size(211, 28)
        Me.PercentRadio.TabIndex = 103
        Me.PercentRadio.TabStop = True
        Me.PercentRadio.Text = StringResolver.GetString(-780256738)
        Me.PercentRadio.UseVisualStyleBackColor = False
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line1.Location = New System.Drawing.Point(23, 77)
        Me.Line1.Name = StringResolver.GetString(-780228713)
        Me.Line1.Size = New System.Drawing.Size(327, 1)
        Me.Line1.TabIndex = 101
        '
        'FloorplanCombo
        '
        Me.Balloon.SetBalloonCaption(Me.FloorplanCombo, StringResolver.GetString(-780256707))
        Me.Balloon.SetBalloonText(Me.FloorplanCombo, StringResolver.GetString(-780256298))
        Me.FloorplanCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FloorplanCombo.DropDownWidth = 58
        Me.FloorplanCombo.Location = New System.Drawing.Point(23, 49)
        Me.FloorplanCombo.Name = StringResolver.GetString(-780221541)
        Me.FloorplanCombo.Size = New System.Drawing.Size(58, 21)
        Me.FloorplanCombo.TabIndex = 100
        '
        'Balloon
        '
        Me.Balloon.AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom
        Me.Balloon.CaptionIcon = CType(resources.GetObject(StringResolver.GetString(-780226937)), System.Drawing.Icon)
        '
        'RentChange
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(364, 307)
        Me.Controls.Add(Me.TypeCombo)
        Me.Controls.Add(Me.RentAmt)
        Me.Controls.Add(Me.Increase)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Decrease)
        Me.Controls.Add(Me.NoteBox)
        Me.Controls.Add(Me.CaptionLabel)
        Me.Controls.Add(Me.AmountRadio)
        Me.Controls.Add(Me.Percent)
        Me.Controls.Add(Me.PercentRadio)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.FloorplanCombo)
        Me.Icon = CType(resources.GetObject(StringResolver.GetString(-780211974)), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = StringResolver.GetString(-780207544)
        Me.Text = StringResolver.GetString(-780256341)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
