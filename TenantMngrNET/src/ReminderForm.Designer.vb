<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReminderForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReminderForm))
        Me.XpReminderBox = New SteepValley.Windows.Forms.ThemedControls.XPTaskBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'XpReminderBox
        '
        Me.XpReminderBox.AutoScroll = True
        Me.XpReminderBox.BackColor = System.Drawing.Color.Transparent
        Me.XpReminderBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.XpReminderBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpReminderBox.HeaderText = "Reminders"
        Me.XpReminderBox.Location = New System.Drawing.Point(0, 0)
        Me.XpReminderBox.Name = "XpReminderBox"
        Me.XpReminderBox.Padding = New System.Windows.Forms.Padding(5, 54, 5, 4)
        Me.XpReminderBox.Size = New System.Drawing.Size(523, 341)
        Me.XpReminderBox.TabIndex = 149
        Me.XpReminderBox.Theme = SteepValley.Windows.Forms.ThemedControls.ThemeStyle.Hybrid
        Me.XpReminderBox.ThemeFormat.BodyColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.XpReminderBox.ThemeFormat.BodyFont = New System.Drawing.Font("Arial", 8.0!)
        Me.XpReminderBox.ThemeFormat.BodyTextColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.XpReminderBox.ThemeFormat.BorderColor = System.Drawing.Color.White
        Me.XpReminderBox.ThemeFormat.ChevronDown = CType(resources.GetObject("XpReminderBox.ThemeFormat.ChevronDown"), System.Drawing.Bitmap)
        Me.XpReminderBox.ThemeFormat.ChevronDownHighlight = CType(resources.GetObject("XpReminderBox.ThemeFormat.ChevronDownHighlight"), System.Drawing.Bitmap)
        Me.XpReminderBox.ThemeFormat.ChevronUp = CType(resources.GetObject("XpReminderBox.ThemeFormat.ChevronUp"), System.Drawing.Bitmap)
        Me.XpReminderBox.ThemeFormat.ChevronUpHighlight = CType(resources.GetObject("XpReminderBox.ThemeFormat.ChevronUpHighlight"), System.Drawing.Bitmap)
        Me.XpReminderBox.ThemeFormat.HeaderFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XpReminderBox.ThemeFormat.HeaderTextColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.XpReminderBox.ThemeFormat.HeaderTextHighlightColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.XpReminderBox.ThemeFormat.LeftHeaderColor = System.Drawing.Color.White
        Me.XpReminderBox.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer))
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(404, 347)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(107, 29)
        Me.Button1.TabIndex = 150
        Me.Button1.Text = "&Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ReminderForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(523, 428)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.XpReminderBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReminderForm"
        Me.ShowInTaskbar = False
        Me.Text = "Reminders"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents XpReminderBox As SteepValley.Windows.Forms.ThemedControls.XPTaskBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
