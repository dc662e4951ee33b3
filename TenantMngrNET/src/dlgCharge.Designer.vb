Option Strict On
Option Explicit On


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgCharge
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgCharge))
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip()
        Me.LateCharge = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.MiscCharge = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.EffDate = New System.Windows.Forms.DateTimePicker()
        Me.NoticeText = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BalloonTip1
        '
        Me.BalloonTip1.AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom
        Me.BalloonTip1.CaptionIcon = CType(resources.GetObject("BalloonTip1.CaptionIcon"), System.Drawing.Icon)
        '
        'LateCharge
        '
        Me.BalloonTip1.SetBalloonCaption(Me.LateCharge, "Late Charge")
        Me.BalloonTip1.SetBalloonText(Me.LateCharge, "Enter the late charge amount.")
        Me.LateCharge.Location = New System.Drawing.Point(96, 8)
        Me.LateCharge.MaskFormat = "#,##0.00"
        Me.LateCharge.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.None
        Me.LateCharge.MaxLength = 15
        Me.LateCharge.Name = "LateCharge"
        Me.LateCharge.Size = New System.Drawing.Size(120, 20)
        Me.LateCharge.TabIndex = 14
        Me.LateCharge.Text = "0.00"
        Me.LateCharge.UseValidation = True
        '
        'MiscCharge
        '
        Me.BalloonTip1.SetBalloonCaption(Me.MiscCharge, "Misc Charge")
        Me.BalloonTip1.SetBalloonText(Me.MiscCharge, "Enter the miscellaneous charge amount.")
        Me.MiscCharge.Location = New System.Drawing.Point(96, 33)
        Me.MiscCharge.MaskFormat = "#,##0.00"
        Me.MiscCharge.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.None
        Me.MiscCharge.MaxLength = 15
        Me.MiscCharge.Name = "MiscCharge"
        Me.MiscCharge.Size = New System.Drawing.Size(120, 20)
        Me.MiscCharge.TabIndex = 12
        Me.MiscCharge.Text = "0.00"
        Me.MiscCharge.UseValidation = True
        '
        'OKButton
        '
        Me.OKButton.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.OKButton, "OK")
        Me.BalloonTip1.SetBalloonText(Me.OKButton, "Save the changes to the selected charge.")
        Me.OKButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OKButton.Location = New System.Drawing.Point(238, 107)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(90, 26)
        Me.OKButton.TabIndex = 12
        Me.OKButton.Text = "OK"
        Me.OKButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.Cancel_Button, "Cancel")
        Me.BalloonTip1.SetBalloonText(Me.Cancel_Button, "Close without saving.")
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cancel_Button.Location = New System.Drawing.Point(238, 139)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(90, 26)
        Me.Cancel_Button.TabIndex = 11
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(222, 231, 255)
        Me.Panel1.Controls.Add(Me.EffDate)
        Me.Panel1.Controls.Add(Me.NoticeText)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.LateCharge)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.MiscCharge)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(224, 157)
        Me.Panel1.TabIndex = 13
        '
        'EffDate
        '
        Me.BalloonTip1.SetBalloonCaption(Me.EffDate, "Effective Date")
        Me.BalloonTip1.SetBalloonText(Me.EffDate, "Select the date the charge takes effect.")
        Me.EffDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.EffDate.Location = New System.Drawing.Point(97, 120)
        Me.EffDate.Name = "EffDate"
        Me.EffDate.Size = New System.Drawing.Size(118, 20)
        Me.EffDate.TabIndex = 20
        '
        'NoticeText
        '
        Me.BalloonTip1.SetBalloonCaption(Me.NoticeText, "Notice")
        Me.BalloonTip1.SetBalloonText(Me.NoticeText, "Select the notice to send with the charge.")
        Me.NoticeText.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NoticeText.FormattingEnabled = True
        Me.NoticeText.Items.AddRange(New Object() {"", "First Notice", "Second Notice", "Final Notice"})
        Me.NoticeText.Location = New System.Drawing.Point(97, 91)
        Me.NoticeText.Name = "NoticeText"
        Me.NoticeText.Size = New System.Drawing.Size(118, 21)
        Me.NoticeText.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(8, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 18)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Notice:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 18)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Late Charge:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 19)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Misc Charge:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(8, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 18)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Effective Date:"
        '
        'dlgCharge
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(338, 182)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgCharge"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit Charge"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LateCharge As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MiscCharge As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents EffDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents NoticeText As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
