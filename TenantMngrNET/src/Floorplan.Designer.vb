<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Floorplan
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

    Public WithEvents Label1_1 As System.Windows.Forms.Label
    Public WithEvents Label1_2 As System.Windows.Forms.Label
    Public WithEvents Label1_3 As System.Windows.Forms.Label
    Public WithEvents Label1_4 As System.Windows.Forms.Label
    Public WithEvents Label1_5 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Bedrooms As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents Bathrooms As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents Rent As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents FloorplanName As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Deposit As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Public WithEvents Comments As System.Windows.Forms.TextBox
    Friend WithEvents SquareFoot As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PaneCaption1 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PaneCaption2 As DordeTia.Components.AppearanceClass.GradientLabel

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Floorplan))
        Me.Comments = New System.Windows.Forms.TextBox()
        Me.Label1_1 = New System.Windows.Forms.Label()
        Me.Label1_2 = New System.Windows.Forms.Label()
        Me.Label1_3 = New System.Windows.Forms.Label()
        Me.Label1_4 = New System.Windows.Forms.Label()
        Me.Label1_5 = New System.Windows.Forms.Label()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.Bedrooms = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.Bathrooms = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.SquareFoot = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.Rent = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.FloorplanName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Deposit = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PaneCaption1 = New DordeTia.Components.AppearanceClass.GradientLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PaneCaption2 = New DordeTia.Components.AppearanceClass.GradientLabel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Comments
        '
        Me.Comments.AcceptsReturn = True
        Me.Comments.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Comments.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.Comments, StringResolver.GetString(-780253908))
        Me.BalloonTip1.SetBalloonText(Me.Comments, StringResolver.GetString(-780249031))
        Me.Comments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Comments.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Comments.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comments.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Comments.Location = New System.Drawing.Point(360, 8)
        Me.Comments.MaxLength = 1000
        Me.Comments.Multiline = True
        Me.Comments.Name = StringResolver.GetString(-780253908)
        Me.Comments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Comments.Size = New System.Drawing.Size(312, 168)
        Me.Comments.TabIndex = 8
        '
        'Label1_1
        '
        Me.Label1_1.BackColor = System.Drawing.Color.Transparent
        Me.Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_1.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_1.Location = New System.Drawing.Point(8, 32)
        Me.Label1_1.Name = StringResolver.GetString(-780248579)
        Me.Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_1.Size = New System.Drawing.Size(68, 20)
        Me.Label1_1.TabIndex = 36
        Me.Label1_1.Text = StringResolver.GetString(-780248692)
        '
        'Label1_2
        '
        Me.Label1_2.BackColor = System.Drawing.Color.Transparent
        Me.Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_2.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_2.Location = New System.Drawing.Point(8, 64)
        Me.Label1_2.Name = StringResolver.GetString(-780238811)
        Me.Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_2.Size = New System.Drawing.Size(68, 20)
        Me.Label1_2.TabIndex = 35
        Me.Label1_2.Text = StringResolver.GetString(-780248676)
        '
        'Label1_3
        '
        Me.Label1_3.BackColor = System.Drawing.Color.Transparent
        Me.Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_3.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_3.Location = New System.Drawing.Point(8, 96)
        Me.Label1_3.Name = StringResolver.GetString(-780228631)
        Me.Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_3.Size = New System.Drawing.Size(115, 20)
        Me.Label1_3.TabIndex = 34
        Me.Label1_3.Text = StringResolver.GetString(-780248659)
        '
        'Label1_4
        '
        Me.Label1_4.BackColor = System.Drawing.Color.Transparent
        Me.Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_4.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_4.Location = New System.Drawing.Point(8, 128)
        Me.Label1_4.Name = StringResolver.GetString(-780229533)
        Me.Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_4.Size = New System.Drawing.Size(68, 19)
        Me.Label1_4.TabIndex = 33
        Me.Label1_4.Text = StringResolver.GetString(-780228748)
        '
        'Label1_5
        '
        Me.Label1_5.BackColor = System.Drawing.Color.Transparent
        Me.Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_5.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_5.Location = New System.Drawing.Point(272, 8)
        Me.Label1_5.Name = StringResolver.GetString(-780238675)
        Me.Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_5.Size = New System.Drawing.Size(76, 19)
        Me.Label1_5.TabIndex = 32
        Me.Label1_5.Text = StringResolver.GetString(-780248761)
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SaveButton.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.SaveButton, StringResolver.GetString(-780237894))
        Me.BalloonTip1.SetBalloonText(Me.SaveButton, StringResolver.GetString(-780248745))
        Me.SaveButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SaveButton.Location = New System.Drawing.Point(704, 376)
        Me.SaveButton.Name = StringResolver.GetString(-780212372)
        Me.SaveButton.Size = New System.Drawing.Size(112, 27)
        Me.SaveButton.TabIndex = 9
        Me.SaveButton.Text = StringResolver.GetString(-780212358)
        Me.SaveButton.UseVisualStyleBackColor = True
        Me.SaveButton.Visible = False
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseButton.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.CloseButton, StringResolver.GetString(-780248798))
        Me.BalloonTip1.SetBalloonText(Me.CloseButton, StringResolver.GetString(-780248776))
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CloseButton.Location = New System.Drawing.Point(704, 416)
        Me.CloseButton.Name = StringResolver.GetString(-780212399)
        Me.CloseButton.Size = New System.Drawing.Size(112, 27)
        Me.CloseButton.TabIndex = 10
        Me.CloseButton.Text = StringResolver.GetString(-780213414)
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BalloonTip1.SetBalloonCaption(Me.ListView1, StringResolver.GetString(-780247414))
        Me.BalloonTip1.SetBalloonText(Me.ListView1, StringResolver.GetString(-780247387))
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader7, Me.ColumnHeader6})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.Location = New System.Drawing.Point(4, 8)
        Me.ListView1.Name = StringResolver.GetString(-780222752)
        Me.ListView1.Size = New System.Drawing.Size(668, 152)
        Me.ListView1.TabIndex = 1
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = StringResolver.GetString(-780221541)
        Me.ColumnHeader1.Width = 86
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = StringResolver.GetString(-780247516)
        Me.ColumnHeader2.Width = 86
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = StringResolver.GetString(-780247497)
        Me.ColumnHeader3.Width = 83
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = StringResolver.GetString(-780247097)
        Me.ColumnHeader4.Width = 90
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = StringResolver.GetString(-780222736)
        Me.ColumnHeader5.Width = 52
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = StringResolver.GetString(-780230987)
        Me.ColumnHeader7.Width = 75
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = StringResolver.GetString(-780253908)
        Me.ColumnHeader6.Width = 109
        '
        'Bedrooms
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Bedrooms, StringResolver.GetString(-780247516))
        Me.BalloonTip1.SetBalloonText(Me.Bedrooms, StringResolver.GetString(-780247083))
        Me.Bedrooms.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bedrooms.Location = New System.Drawing.Point(128, 32)
        Me.Bedrooms.MaskFormat = StringResolver.GetString(-780247137)
        Me.Bedrooms.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.Bedrooms.MaxLength = 2
        Me.Bedrooms.Name = StringResolver.GetString(-780247516)
        Me.Bedrooms.Size = New System.Drawing.Size(48, 20)
        Me.Bedrooms.TabIndex = 3
        Me.Bedrooms.UseValidation = True
        '
        'Bathrooms
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Bathrooms, StringResolver.GetString(-780247497))
        Me.BalloonTip1.SetBalloonText(Me.Bathrooms, StringResolver.GetString(-780247127))
        Me.Bathrooms.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bathrooms.Location = New System.Drawing.Point(128, 64)
        Me.Bathrooms.MaskFormat = StringResolver.GetString(-780247137)
        Me.Bathrooms.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Numeric
        Me.Bathrooms.MaxLength = 2
        Me.Bathrooms.Name = StringResolver.GetString(-780247497)
        Me.Bathrooms.Size = New System.Drawing.Size(48, 20)
        Me.Bathrooms.TabIndex = 4
        Me.Bathrooms.UseValidation = True
        '
        'SquareFoot
        '
        Me.BalloonTip1.SetBalloonCaption(Me.SquareFoot, StringResolver.GetString(-780247184))
        Me.BalloonTip1.SetBalloonText(Me.SquareFoot, StringResolver.GetString(-780247283))
        Me.SquareFoot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SquareFoot.Location = New System.Drawing.Point(128, 96)
        Me.SquareFoot.MaskFormat = StringResolver.GetString(-780207652)
        Me.SquareFoot.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Currency
        Me.SquareFoot.MaxLength = 10
        Me.SquareFoot.Name = StringResolver.GetString(-780247861)
        Me.SquareFoot.Size = New System.Drawing.Size(96, 20)
        Me.SquareFoot.TabIndex = 5
        Me.SquareFoot.UseValidation = True
        '
        'Rent
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Rent, StringResolver.GetString(-780222736))
        Me.BalloonTip1.SetBalloonText(Me.Rent, StringResolver.GetString(-780247848))
        Me.Rent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rent.Location = New System.Drawing.Point(128, 128)
        Me.Rent.MaskFormat = StringResolver.GetString(-780207652)
        Me.Rent.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Currency
        Me.Rent.MaxLength = 10
        Me.Rent.Name = StringResolver.GetString(-780222736)
        Me.Rent.Size = New System.Drawing.Size(96, 20)
        Me.Rent.TabIndex = 6
        Me.Rent.UseValidation = True
        '
        'FloorplanName
        '
        Me.BalloonTip1.SetBalloonCaption(Me.FloorplanName, StringResolver.GetString(-780247920))
        Me.BalloonTip1.SetBalloonText(Me.FloorplanName, StringResolver.GetString(-780247891))
        Me.FloorplanName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FloorplanName.Location = New System.Drawing.Point(128, 8)
        Me.FloorplanName.MaxLength = 30
        Me.FloorplanName.Name = StringResolver.GetString(-780247954)
        Me.FloorplanName.Size = New System.Drawing.Size(120, 20)
        Me.FloorplanName.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = StringResolver.GetString(-780211669)
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(105, 19)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = StringResolver.GetString(-780247942)
        '
        'Deposit
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Deposit, StringResolver.GetString(-780230987))
        Me.BalloonTip1.SetBalloonText(Me.Deposit, StringResolver.GetString(-780248044))
        Me.Deposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Deposit.Location = New System.Drawing.Point(128, 152)
        Me.Deposit.MaskFormat = StringResolver.GetString(-780207652)
        Me.Deposit.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Currency
        Me.Deposit.MaxLength = 10
        Me.Deposit.Name = StringResolver.GetString(-780230987)
        Me.Deposit.Size = New System.Drawing.Size(96, 20)
        Me.Deposit.TabIndex = 7
        Me.Deposit.UseValidation = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font(StringResolver.GetString(-780213739), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 152)
        Me.Label2.Name = StringResolver.GetString(-780211278)
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(68, 20)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = StringResolver.GetString(-780228856)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ListView1)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = StringResolver.GetString(-780211834)
        Me.Panel1.Size = New System.Drawing.Size(688, 176)
        Me.Panel1.TabIndex = 83
        '
        'PaneCaption1
        '
        Me.PaneCaption1.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.PaneCaption1.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.PaneCaption1.Caption = StringResolver.GetString(-780247605)
        Me.PaneCaption1.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaneCaption1.ForeColor = System.Drawing.Color.Black
        Me.PaneCaption1.Location = New System.Drawing.Point(8, 8)
        Me.PaneCaption1.Name = StringResolver.GetString(-780210533)
        Me.PaneCaption1.Size = New System.Drawing.Size(688, 24)
        Me.PaneCaption1.TabIndex = 140
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label1_4)
        Me.Panel2.Controls.Add(Me.Label1_3)
        Me.Panel2.Controls.Add(Me.SquareFoot)
        Me.Panel2.Controls.Add(Me.Bedrooms)
        Me.Panel2.Controls.Add(Me.Label1_5)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Bathrooms)
        Me.Panel2.Controls.Add(Me.Label1_1)
        Me.Panel2.Controls.Add(Me.Label1_2)
        Me.Panel2.Controls.Add(Me.Comments)
        Me.Panel2.Controls.Add(Me.Rent)
        Me.Panel2.Controls.Add(Me.FloorplanName)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Deposit)
        Me.Panel2.Location = New System.Drawing.Point(8, 248)
        Me.Panel2.Name = StringResolver.GetString(-780206217)
        Me.Panel2.Size = New System.Drawing.Size(688, 192)
        Me.Panel2.TabIndex = 141
        '
        'PaneCaption2
        '
        Me.PaneCaption2.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.PaneCaption2.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.PaneCaption2.Caption = StringResolver.GetString(-780247578)
        Me.PaneCaption2.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaneCaption2.ForeColor = System.Drawing.Color.Black
        Me.PaneCaption2.Location = New System.Drawing.Point(8, 224)
        Me.PaneCaption2.Name = StringResolver.GetString(-780229571)
        Me.PaneCaption2.Size = New System.Drawing.Size(688, 24)
        Me.PaneCaption2.TabIndex = 142
        '
        'Floorplan
        '
        Me.AcceptButton = Me.SaveButton
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(824, 456)
        Me.Controls.Add(Me.PaneCaption2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PaneCaption1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Icon = CType(resources.GetObject(StringResolver.GetString(-780211974)), System.Drawing.Icon)
        Me.Name = StringResolver.GetString(-780221541)
        Me.Text = StringResolver.GetString(-780221541)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
