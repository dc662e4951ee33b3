<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommentCard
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CommentCard))
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.dateneeded = New System.Windows.Forms.DateTimePicker
        Me.Employ = New System.Windows.Forms.ComboBox
        Me.ReasonMove = New System.Windows.Forms.ComboBox
        Me.MovedFrom = New System.Windows.Forms.ComboBox
        Me.MediaSource = New System.Windows.Forms.ComboBox
        Me.Income = New System.Windows.Forms.ComboBox
        Me.Age = New System.Windows.Forms.ComboBox
        Me.TenantType = New System.Windows.Forms.ComboBox
        Me.phonenumber = New DordeTia.Components.FunctionalityClass.MaskEdit
        Me.lastname = New System.Windows.Forms.TextBox
        Me.firstname = New System.Windows.Forms.TextBox
        Me.Close_Button = New System.Windows.Forms.Button
        Me.Save_Button = New System.Windows.Forms.Button
        Me.PaneCaption1 = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1_27 = New System.Windows.Forms.Label
        Me.Label1_26 = New System.Windows.Forms.Label
        Me.Label1_25 = New System.Windows.Forms.Label
        Me.Label1_22 = New System.Windows.Forms.Label
        Me.Label1_21 = New System.Windows.Forms.Label
        Me.Label1_20 = New System.Windows.Forms.Label
        Me.Label1_12 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dateneeded
        '
        Me.BalloonTip1.SetBalloonCaption(Me.dateneeded, StringResolver.GetString(-780233062))
        Me.BalloonTip1.SetBalloonText(Me.dateneeded, StringResolver.GetString(-780233048))
        Me.dateneeded.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dateneeded.Location = New System.Drawing.Point(160, 96)
        Me.dateneeded.Name = StringResolver.GetString(-780233099)
        Me.dateneeded.Size = New System.Drawing.Size(106, 20)
        Me.dateneeded.TabIndex = 3
        Me.dateneeded.Value = New Date(2006, 8, 5, 0, 0, 0, 0)
        '
        'Employ
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Employ, StringResolver.GetString(-780233214))
        Me.BalloonTip1.SetBalloonText(Me.Employ, StringResolver.GetString(-780233191))
        Me.Employ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Employ.DropDownWidth = 221
        Me.Employ.Location = New System.Drawing.Point(160, 328)
        Me.Employ.Name = StringResolver.GetString(-780232741)
        Me.Employ.Size = New System.Drawing.Size(221, 21)
        Me.Employ.TabIndex = 10
        '
        'ReasonMove
        '
        Me.BalloonTip1.SetBalloonCaption(Me.ReasonMove, StringResolver.GetString(-780232724))
        Me.BalloonTip1.SetBalloonText(Me.ReasonMove, StringResolver.GetString(-780232821))
        Me.ReasonMove.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ReasonMove.DropDownWidth = 221
        Me.ReasonMove.Location = New System.Drawing.Point(160, 301)
        Me.ReasonMove.Name = StringResolver.GetString(-780232895)
        Me.ReasonMove.Size = New System.Drawing.Size(221, 21)
        Me.ReasonMove.TabIndex = 9
        '
        'MovedFrom
        '
        Me.BalloonTip1.SetBalloonCaption(Me.MovedFrom, StringResolver.GetString(-780232866))
        Me.BalloonTip1.SetBalloonText(Me.MovedFrom, StringResolver.GetString(-780232843))
        Me.MovedFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MovedFrom.DropDownWidth = 221
        Me.MovedFrom.Location = New System.Drawing.Point(160, 272)
        Me.MovedFrom.Name = StringResolver.GetString(-780232924)
        Me.MovedFrom.Size = New System.Drawing.Size(221, 21)
        Me.MovedFrom.TabIndex = 8
        '
        'MediaSource
        '
        Me.BalloonTip1.SetBalloonCaption(Me.MediaSource, StringResolver.GetString(-780232908))
        Me.BalloonTip1.SetBalloonText(Me.MediaSource, StringResolver.GetString(-780233527))
        Me.MediaSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MediaSource.DropDownWidth = 221
        Me.MediaSource.Location = New System.Drawing.Point(160, 245)
        Me.MediaSource.Name = StringResolver.GetString(-780233577)
        Me.MediaSource.Size = New System.Drawing.Size(221, 21)
        Me.MediaSource.TabIndex = 7
        '
        'Income
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Income, StringResolver.GetString(-780233563))
        Me.BalloonTip1.SetBalloonText(Me.Income, StringResolver.GetString(-780233658))
        Me.Income.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Income.DropDownWidth = 221
        Me.Income.Location = New System.Drawing.Point(160, 216)
        Me.Income.Name = StringResolver.GetString(-780233639)
        Me.Income.Size = New System.Drawing.Size(221, 21)
        Me.Income.TabIndex = 6
        '
        'Age
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Age, StringResolver.GetString(-780233622))
        Me.BalloonTip1.SetBalloonText(Me.Age, StringResolver.GetString(-780233728))
        Me.Age.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Age.DropDownWidth = 221
        Me.Age.Location = New System.Drawing.Point(160, 184)
        Me.Age.Name = StringResolver.GetString(-780234335)
        Me.Age.Size = New System.Drawing.Size(221, 21)
        Me.Age.TabIndex = 5
        '
        'TenantType
        '
        Me.BalloonTip1.SetBalloonCaption(Me.TenantType, StringResolver.GetString(-780233692))
        Me.BalloonTip1.SetBalloonText(Me.TenantType, StringResolver.GetString(-780233672))
        Me.TenantType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TenantType.DropDownWidth = 221
        Me.TenantType.Location = New System.Drawing.Point(160, 152)
        Me.TenantType.Name = StringResolver.GetString(-780233254)
        Me.TenantType.Size = New System.Drawing.Size(221, 21)
        Me.TenantType.TabIndex = 4
        '
        'phonenumber
        '
        Me.BalloonTip1.SetBalloonCaption(Me.phonenumber, StringResolver.GetString(-780233237))
        Me.BalloonTip1.SetBalloonText(Me.phonenumber, StringResolver.GetString(-780233338))
        Me.phonenumber.Location = New System.Drawing.Point(160, 64)
        Me.phonenumber.MaskFormat = StringResolver.GetString(-780207784)
        Me.phonenumber.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Phone
        Me.phonenumber.MaxLength = 15
        Me.phonenumber.Name = StringResolver.GetString(-780233291)
        Me.phonenumber.Size = New System.Drawing.Size(135, 20)
        Me.phonenumber.TabIndex = 2
        Me.phonenumber.UseValidation = True
        '
        'lastname
        '
        Me.BalloonTip1.SetBalloonCaption(Me.lastname, StringResolver.GetString(-780235167))
        Me.BalloonTip1.SetBalloonText(Me.lastname, StringResolver.GetString(-780233405))
        Me.lastname.Location = New System.Drawing.Point(160, 34)
        Me.lastname.MaxLength = 50
        Me.lastname.Name = StringResolver.GetString(-780213226)
        Me.lastname.Size = New System.Drawing.Size(183, 20)
        Me.lastname.TabIndex = 1
        '
        'firstname
        '
        Me.BalloonTip1.SetBalloonCaption(Me.firstname, StringResolver.GetString(-780234770))
        Me.BalloonTip1.SetBalloonText(Me.firstname, StringResolver.GetString(-780233357))
        Me.firstname.Location = New System.Drawing.Point(160, 8)
        Me.firstname.MaxLength = 50
        Me.firstname.Name = StringResolver.GetString(-780213242)
        Me.firstname.Size = New System.Drawing.Size(183, 20)
        Me.firstname.TabIndex = 0
        '
        'Close_Button
        '
        Me.Close_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Close_Button.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.Close_Button, StringResolver.GetString(-780238033))
        Me.BalloonTip1.SetBalloonText(Me.Close_Button, StringResolver.GetString(-780233440))
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Close_Button.Location = New System.Drawing.Point(408, 368)
        Me.Close_Button.Name = StringResolver.GetString(-780212399)
        Me.Close_Button.Size = New System.Drawing.Size(120, 28)
        Me.Close_Button.TabIndex = 1
        Me.Close_Button.Text = StringResolver.GetString(-780211646)
        Me.Close_Button.UseVisualStyleBackColor = True
        '
        'Save_Button
        '
        Me.Save_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Save_Button.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.Save_Button, StringResolver.GetString(-780237894))
        Me.BalloonTip1.SetBalloonText(Me.Save_Button, StringResolver.GetString(-780244233))
        Me.Save_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Save_Button.Location = New System.Drawing.Point(408, 328)
        Me.Save_Button.Name = StringResolver.GetString(-780212372)
        Me.Save_Button.Size = New System.Drawing.Size(120, 28)
        Me.Save_Button.TabIndex = 0
        Me.Save_Button.Text = StringResolver.GetString(-780207671)
        Me.Save_Button.UseVisualStyleBackColor = True
        '
        'PaneCaption1
        '
        Me.PaneCaption1.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.PaneCaption1.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.PaneCaption1.Caption = StringResolver.GetString(-780244384)
        Me.PaneCaption1.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaneCaption1.ForeColor = System.Drawing.Color.Black
        Me.PaneCaption1.Location = New System.Drawing.Point(8, 8)
        Me.PaneCaption1.Name = StringResolver.GetString(-780210533)
        Me.PaneCaption1.Size = New System.Drawing.Size(392, 24)
        Me.PaneCaption1.TabIndex = 338
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(222, 231, 255)
        Me.Panel1.Controls.Add(Me.dateneeded)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Employ)
        Me.Panel1.Controls.Add(Me.ReasonMove)
        Me.Panel1.Controls.Add(Me.MovedFrom)
        Me.Panel1.Controls.Add(Me.MediaSource)
        Me.Panel1.Controls.Add(Me.Income)
        Me.Panel1.Controls.Add(Me.Age)
        Me.Panel1.Controls.Add(Me.TenantType)
        Me.Panel1.Controls.Add(Me.Label1_27)
        Me.Panel1.Controls.Add(Me.Label1_26)
        Me.Panel1.Controls.Add(Me.Label1_25)
        Me.Panel1.Controls.Add(Me.Label1_22)
        Me.Panel1.Controls.Add(Me.Label1_21)
        Me.Panel1.Controls.Add(Me.Label1_20)
        Me.Panel1.Controls.Add(Me.Label1_12)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.phonenumber)
        Me.Panel1.Controls.Add(Me.lastname)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.firstname)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = StringResolver.GetString(-780211834)
        Me.Panel1.Size = New System.Drawing.Size(392, 360)
        Me.Panel1.TabIndex = 337
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(40, 96)
        Me.Label4.Name = StringResolver.GetString(-780212016)
        Me.Label4.Size = New System.Drawing.Size(120, 18)
        Me.Label4.TabIndex = 329
        Me.Label4.Text = StringResolver.GetString(-780244474)
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1_27
        '
        Me.Label1_27.BackColor = System.Drawing.Color.Transparent
        Me.Label1_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_27.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_27.Location = New System.Drawing.Point(69, 152)
        Me.Label1_27.Name = StringResolver.GetString(-780244459)
        Me.Label1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_27.Size = New System.Drawing.Size(88, 20)
        Me.Label1_27.TabIndex = 321
        Me.Label1_27.Text = StringResolver.GetString(-780238714)
        Me.Label1_27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_26
        '
        Me.Label1_26.BackColor = System.Drawing.Color.Transparent
        Me.Label1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_26.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_26.Location = New System.Drawing.Point(88, 184)
        Me.Label1_26.Name = StringResolver.GetString(-780244443)
        Me.Label1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_26.Size = New System.Drawing.Size(68, 20)
        Me.Label1_26.TabIndex = 320
        Me.Label1_26.Text = StringResolver.GetString(-780244427)
        Me.Label1_26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_25
        '
        Me.Label1_25.BackColor = System.Drawing.Color.Transparent
        Me.Label1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_25.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_25.Location = New System.Drawing.Point(80, 216)
        Me.Label1_25.Name = StringResolver.GetString(-780244424)
        Me.Label1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_25.Size = New System.Drawing.Size(77, 19)
        Me.Label1_25.TabIndex = 319
        Me.Label1_25.Text = StringResolver.GetString(-780244024)
        Me.Label1_25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_22
        '
        Me.Label1_22.BackColor = System.Drawing.Color.Transparent
        Me.Label1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_22.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_22.Location = New System.Drawing.Point(40, 245)
        Me.Label1_22.Name = StringResolver.GetString(-780244006)
        Me.Label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_22.Size = New System.Drawing.Size(116, 20)
        Me.Label1_22.TabIndex = 318
        Me.Label1_22.Text = StringResolver.GetString(-780243990)
        Me.Label1_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_21
        '
        Me.Label1_21.BackColor = System.Drawing.Color.Transparent
        Me.Label1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_21.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_21.Location = New System.Drawing.Point(48, 272)
        Me.Label1_21.Name = StringResolver.GetString(-780244090)
        Me.Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_21.Size = New System.Drawing.Size(106, 20)
        Me.Label1_21.TabIndex = 317
        Me.Label1_21.Text = StringResolver.GetString(-780244074)
        Me.Label1_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_20
        '
        Me.Label1_20.BackColor = System.Drawing.Color.Transparent
        Me.Label1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_20.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_20.Location = New System.Drawing.Point(8, 301)
        Me.Label1_20.Name = StringResolver.GetString(-780244060)
        Me.Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_20.Size = New System.Drawing.Size(144, 19)
        Me.Label1_20.TabIndex = 316
        Me.Label1_20.Text = StringResolver.GetString(-780244044)
        Me.Label1_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_12
        '
        Me.Label1_12.BackColor = System.Drawing.Color.Transparent
        Me.Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_12.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_12.Location = New System.Drawing.Point(48, 328)
        Me.Label1_12.Name = StringResolver.GetString(-780228744)
        Me.Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_12.Size = New System.Drawing.Size(106, 20)
        Me.Label1_12.TabIndex = 315
        Me.Label1_12.Text = StringResolver.GetString(-780244150)
        Me.Label1_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(40, 64)
        Me.Label3.Name = StringResolver.GetString(-780211357)
        Me.Label3.Size = New System.Drawing.Size(120, 26)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = StringResolver.GetString(-780244136)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(40, 31)
        Me.Label2.Name = StringResolver.GetString(-780211278)
        Me.Label2.Size = New System.Drawing.Size(120, 27)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = StringResolver.GetString(-780244108)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(40, 3)
        Me.Label1.Name = StringResolver.GetString(-780211669)
        Me.Label1.Size = New System.Drawing.Size(120, 27)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = StringResolver.GetString(-780244219)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CommentCard
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(536, 408)
        Me.Controls.Add(Me.PaneCaption1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.Save_Button)
        Me.Icon = CType(resources.GetObject(StringResolver.GetString(-780211974)), System.Drawing.Icon)
        Me.Name = StringResolver.GetString(-780207527)
        Me.Text = StringResolver.GetString(-780219168)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents PaneCaption1 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dateneeded As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Employ As System.Windows.Forms.ComboBox
    Friend WithEvents ReasonMove As System.Windows.Forms.ComboBox
    Friend WithEvents MovedFrom As System.Windows.Forms.ComboBox
    Friend WithEvents MediaSource As System.Windows.Forms.ComboBox
    Friend WithEvents Income As System.Windows.Forms.ComboBox
    Friend WithEvents Age As System.Windows.Forms.ComboBox
    Friend WithEvents TenantType As System.Windows.Forms.ComboBox
    Public WithEvents Label1_27 As System.Windows.Forms.Label
    Public WithEvents Label1_26 As System.Windows.Forms.Label
    Public WithEvents Label1_25 As System.Windows.Forms.Label
    Public WithEvents Label1_22 As System.Windows.Forms.Label
    Public WithEvents Label1_21 As System.Windows.Forms.Label
    Public WithEvents Label1_20 As System.Windows.Forms.Label
    Public WithEvents Label1_12 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents phonenumber As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents lastname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents firstname As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Close_Button As System.Windows.Forms.Button
    Friend WithEvents Save_Button As System.Windows.Forms.Button
End Class
