Namespace Wizard.Framework

Partial Class DordeTiaWizard

    Private pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnFinish As DordeTia.Components.FunctionalityClass.ExtendedButton
    Friend WithEvents btnNext As DordeTia.Components.FunctionalityClass.ExtendedButton
    Friend WithEvents btnBack As DordeTia.Components.FunctionalityClass.ExtendedButton
    Friend WithEvents btnCancel As DordeTia.Components.FunctionalityClass.ExtendedButton
    Friend WithEvents btnHelp As DordeTia.Components.FunctionalityClass.ExtendedButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btnHelp = New DordeTia.Components.FunctionalityClass.ExtendedButton
        Me.btnCancel = New DordeTia.Components.FunctionalityClass.ExtendedButton
        Me.btnBack = New DordeTia.Components.FunctionalityClass.ExtendedButton
        Me.btnNext = New DordeTia.Components.FunctionalityClass.ExtendedButton
        Me.btnFinish = New DordeTia.Components.FunctionalityClass.ExtendedButton
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.SystemColors.Control
        Me.pnlButtons.Controls.Add(Me.btnHelp)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnBack)
        Me.pnlButtons.Controls.Add(Me.btnNext)
        Me.pnlButtons.Controls.Add(Me.btnFinish)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 368)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(672, 48)
        Me.pnlButtons.TabIndex = 0
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(236, Byte), CType(233, Byte), CType(216, Byte))
        Me.btnHelp.DefaultScheme = True
        Me.btnHelp.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnHelp.Hint = ""
        Me.btnHelp.Image = Nothing
        Me.btnHelp.Location = New System.Drawing.Point(8, 8)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Scheme = DordeTia.Components.FunctionalityClass.ExtendedButton.Schemes.Blue
        Me.btnHelp.Size = New System.Drawing.Size(80, 32)
        Me.btnHelp.TabIndex = 9
        Me.btnHelp.TabStop = False
        Me.btnHelp.Text = "&Help"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(236, Byte), CType(233, Byte), CType(216, Byte))
        Me.btnCancel.DefaultScheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.Hint = ""
        Me.btnCancel.Image = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(328, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Scheme = DordeTia.Components.FunctionalityClass.ExtendedButton.Schemes.Blue
        Me.btnCancel.Size = New System.Drawing.Size(80, 32)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "&Cancel"
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(236, Byte), CType(233, Byte), CType(216, Byte))
        Me.btnBack.DefaultScheme = True
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBack.Hint = ""
        Me.btnBack.Image = Nothing
        Me.btnBack.Location = New System.Drawing.Point(416, 8)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Scheme = DordeTia.Components.FunctionalityClass.ExtendedButton.Schemes.Blue
        Me.btnBack.Size = New System.Drawing.Size(80, 32)
        Me.btnBack.TabIndex = 7
        Me.btnBack.TabStop = False
        Me.btnBack.Text = "< Back"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(236, Byte), CType(233, Byte), CType(216, Byte))
        Me.btnNext.DefaultScheme = True
        Me.btnNext.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNext.Hint = ""
        Me.btnNext.Image = Nothing
        Me.btnNext.Location = New System.Drawing.Point(496, 8)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Scheme = DordeTia.Components.FunctionalityClass.ExtendedButton.Schemes.Blue
        Me.btnNext.Size = New System.Drawing.Size(80, 32)
        Me.btnNext.TabIndex = 6
        Me.btnNext.TabStop = False
        Me.btnNext.Text = "Next >"
        '
        'btnFinish
        '
        Me.btnFinish.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFinish.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(236, Byte), CType(233, Byte), CType(216, Byte))
        Me.btnFinish.DefaultScheme = True
        Me.btnFinish.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnFinish.Hint = ""
        Me.btnFinish.Image = Nothing
        Me.btnFinish.Location = New System.Drawing.Point(584, 8)
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.Scheme = DordeTia.Components.FunctionalityClass.ExtendedButton.Schemes.Blue
        Me.btnFinish.Size = New System.Drawing.Size(80, 32)
        Me.btnFinish.TabIndex = 5
        Me.btnFinish.TabStop = False
        Me.btnFinish.Text = "&Finish"
        '
        'DordeTiaWizard
        '
        Me.Controls.Add(Me.pnlButtons)
        Me.Name = "DordeTiaWizard"
        Me.Size = New System.Drawing.Size(672, 416)
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

End Namespace
