<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Security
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

    Friend WithEvents MyXPButton2 As System.Windows.Forms.Button
    Friend WithEvents MyXPButton1 As System.Windows.Forms.Button
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents password As System.Windows.Forms.TextBox
    Friend WithEvents userName As System.Windows.Forms.TextBox
    Friend WithEvents lastName As System.Windows.Forms.TextBox
    Friend WithEvents firstName As System.Windows.Forms.TextBox
    Friend WithEvents Close_Button As System.Windows.Forms.Button
    Friend WithEvents Save_Button As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Security))
        Me.MyXPButton2 = New System.Windows.Forms.Button
        Me.MyXPButton1 = New System.Windows.Forms.Button
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.password = New System.Windows.Forms.TextBox
        Me.userName = New System.Windows.Forms.TextBox
        Me.lastName = New System.Windows.Forms.TextBox
        Me.firstName = New System.Windows.Forms.TextBox
        Me.Close_Button = New System.Windows.Forms.Button
        Me.Save_Button = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'MyXPButton2
        '
        Me.MyXPButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyXPButton2.BackColor = System.Drawing.SystemColors.Control
        Me.MyXPButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.MyXPButton2.Location = New System.Drawing.Point(456, 267)
        Me.MyXPButton2.Name = "MyXPButton2"
        Me.MyXPButton2.Size = New System.Drawing.Size(39, 27)
        Me.MyXPButton2.TabIndex = 92
        Me.MyXPButton2.Text = ">>"
        Me.MyXPButton2.UseVisualStyleBackColor = True
        '
        'MyXPButton1
        '
        Me.MyXPButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyXPButton1.BackColor = System.Drawing.SystemColors.Control
        Me.MyXPButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.MyXPButton1.Location = New System.Drawing.Point(456, 230)
        Me.MyXPButton1.Name = "MyXPButton1"
        Me.MyXPButton1.Size = New System.Drawing.Size(39, 27)
        Me.MyXPButton1.TabIndex = 91
        Me.MyXPButton1.Text = "< "
        Me.MyXPButton1.UseVisualStyleBackColor = True
        '
        'ListBox4
        '
        Me.ListBox4.Location = New System.Drawing.Point(495, 184)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(144, 134)
        Me.ListBox4.Sorted = True
        Me.ListBox4.TabIndex = 93
        '
        'ListBox3
        '
        Me.ListBox3.Location = New System.Drawing.Point(312, 184)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(144, 134)
        Me.ListBox3.Sorted = True
        Me.ListBox3.TabIndex = 90
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(24, 267)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 26)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "Password:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(24, 239)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 27)
        Me.Label4.TabIndex = 98
        Me.Label4.Text = "User Name:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(24, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 27)
        Me.Label3.TabIndex = 97
        Me.Label3.Text = "Last Name:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(24, 184)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 26)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "First Name:"
        '
        'password
        '
        Me.password.Location = New System.Drawing.Point(149, 267)
        Me.password.MaxLength = 20
        Me.password.Name = "password"
        Me.password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.password.Size = New System.Drawing.Size(120, 20)
        Me.password.TabIndex = 89
        '
        'userName
        '
        Me.userName.Location = New System.Drawing.Point(149, 239)
        Me.userName.MaxLength = 25
        Me.userName.Name = "userName"
        Me.userName.Size = New System.Drawing.Size(120, 20)
        Me.userName.TabIndex = 88
        '
        'lastName
        '
        Me.lastName.Location = New System.Drawing.Point(149, 211)
        Me.lastName.MaxLength = 40
        Me.lastName.Name = "lastName"
        Me.lastName.Size = New System.Drawing.Size(120, 20)
        Me.lastName.TabIndex = 87
        '
        'firstName
        '
        Me.firstName.Location = New System.Drawing.Point(149, 184)
        Me.firstName.MaxLength = 30
        Me.firstName.Name = "firstName"
        Me.firstName.Size = New System.Drawing.Size(120, 20)
        Me.firstName.TabIndex = 86
        '
        'Close_Button
        '
        Me.Close_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Close_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Close_Button.Location = New System.Drawing.Point(543, 368)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(96, 28)
        Me.Close_Button.TabIndex = 95
        Me.Close_Button.Text = "Close"
        Me.Close_Button.UseVisualStyleBackColor = True
        '
        'Save_Button
        '
        Me.Save_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Save_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Save_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Save_Button.Location = New System.Drawing.Point(437, 368)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(96, 28)
        Me.Save_Button.TabIndex = 94
        Me.Save_Button.Text = "Save Info"
        Me.Save_Button.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(82, 17)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(557, 121)
        Me.ListBox1.TabIndex = 84
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(24, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 27)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Users Security:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(312, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 27)
        Me.Label6.TabIndex = 100
        Me.Label6.Text = "Selected Module:"
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(8, 104)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(56, 17)
        Me.ListBox2.TabIndex = 101
        Me.ListBox2.Visible = False
        '
        'Security
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(662, 413)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.MyXPButton2)
        Me.Controls.Add(Me.MyXPButton1)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.password)
        Me.Controls.Add(Me.userName)
        Me.Controls.Add(Me.lastName)
        Me.Controls.Add(Me.firstName)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.Save_Button)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Security"
        Me.Text = "Security"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
