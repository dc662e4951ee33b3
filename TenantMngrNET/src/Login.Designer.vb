<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login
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
    Friend WithEvents XpLetterBox1 As SteepValley.Windows.Forms.ThemedControls.XPLetterBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MyXPButton1 As System.Windows.Forms.Button
    Friend WithEvents MyXPButton2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.XpLetterBox1 = New SteepValley.Windows.Forms.ThemedControls.XPLetterBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.MyXPButton2 = New System.Windows.Forms.Button
        Me.MyXPButton1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.XpLetterBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XpLetterBox1
        '
        Me.XpLetterBox1.BackColor = System.Drawing.Color.Transparent
        Me.XpLetterBox1.Controls.Add(Me.Label3)
        Me.XpLetterBox1.Controls.Add(Me.MyXPButton2)
        Me.XpLetterBox1.Controls.Add(Me.MyXPButton1)
        Me.XpLetterBox1.Controls.Add(Me.Label2)
        Me.XpLetterBox1.Controls.Add(Me.Label1)
        Me.XpLetterBox1.Controls.Add(Me.TextBox2)
        Me.XpLetterBox1.Controls.Add(Me.TextBox1)
        Me.XpLetterBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpLetterBox1.Location = New System.Drawing.Point(0, 0)
        Me.XpLetterBox1.Name = StringResolver.GetString(-780211158)
        Me.XpLetterBox1.Padding = New System.Windows.Forms.Padding(0, 48, 0, 48)
        Me.XpLetterBox1.Size = New System.Drawing.Size(362, 254)
        Me.XpLetterBox1.TabIndex = 6
        Me.XpLetterBox1.Theme = SteepValley.Windows.Forms.ThemedControls.ThemeStyle.Aero
        Me.XpLetterBox1.ThemeFormat.BottomBodyColor = System.Drawing.SystemColors.InactiveCaption
        Me.XpLetterBox1.ThemeFormat.FooterColor = System.Drawing.SystemColors.ActiveCaption
        Me.XpLetterBox1.ThemeFormat.HeaderColor = System.Drawing.SystemColors.ActiveCaption
        Me.XpLetterBox1.ThemeFormat.HeaderTextColor = System.Drawing.Color.White
        Me.XpLetterBox1.ThemeFormat.HeaderTextFont = New System.Drawing.Font(StringResolver.GetString(-780211143), 14.0!, System.Drawing.FontStyle.Bold)
        Me.XpLetterBox1.ThemeFormat.TopBodyColor = System.Drawing.SystemColors.InactiveCaption
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(16, 64)
        Me.Label3.Name = StringResolver.GetString(-780211357)
        Me.Label3.Size = New System.Drawing.Size(336, 24)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = StringResolver.GetString(-780210726)
        '
        'MyXPButton2
        '
        Me.MyXPButton2.BackColor = System.Drawing.SystemColors.Control
        Me.MyXPButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.MyXPButton2.Location = New System.Drawing.Point(216, 160)
        Me.MyXPButton2.Name = StringResolver.GetString(-780211626)
        Me.MyXPButton2.Size = New System.Drawing.Size(75, 23)
        Me.MyXPButton2.TabIndex = 10
        Me.MyXPButton2.Text = StringResolver.GetString(-780210590)
        Me.MyXPButton2.UseVisualStyleBackColor = True
        '
        'MyXPButton1
        '
        Me.MyXPButton1.BackColor = System.Drawing.SystemColors.Control
        Me.MyXPButton1.Location = New System.Drawing.Point(136, 160)
        Me.MyXPButton1.Name = StringResolver.GetString(-780211593)
        Me.MyXPButton1.Size = New System.Drawing.Size(75, 23)
        Me.MyXPButton1.TabIndex = 9
        Me.MyXPButton1.Text = StringResolver.GetString(-780210784)
        Me.MyXPButton1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(32, 128)
        Me.Label2.Name = StringResolver.GetString(-780211278)
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = StringResolver.GetString(-780210775)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(32, 104)
        Me.Label1.Name = StringResolver.GetString(-780211669)
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = StringResolver.GetString(-780210759)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(136, 128)
        Me.TextBox2.MaxLength = 15
        Me.TextBox2.Name = StringResolver.GetString(-780210867)
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox2.Size = New System.Drawing.Size(152, 20)
        Me.TextBox2.TabIndex = 6
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(136, 104)
        Me.TextBox1.MaxLength = 25
        Me.TextBox1.Name = StringResolver.GetString(-780211376)
        Me.TextBox1.Size = New System.Drawing.Size(152, 20)
        Me.TextBox1.TabIndex = 5
        '
        'Login
        '
        Me.AcceptButton = Me.MyXPButton1
        Me.CancelButton = Me.MyXPButton2
        Me.ClientSize = New System.Drawing.Size(362, 254)
        Me.ControlBox = False
        Me.Controls.Add(Me.XpLetterBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = StringResolver.GetString(-780210852)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringResolver.GetString(-780210852)
        Me.XpLetterBox1.ResumeLayout(False)
        Me.XpLetterBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
