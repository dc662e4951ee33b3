Partial Class Setup_Wizard
    Inherits System.Windows.Forms.Form

    Friend WithEvents RollCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents LastRollPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents LastFeePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FeeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents OwnerPanel As System.Windows.Forms.Panel
    Friend WithEvents CompanyHeader As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents BillingPanel As System.Windows.Forms.Panel
    Friend WithEvents BillingHeader As DordeTia.Components.AppearanceClass.GradientLabel
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents LateDayPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents RollDayCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents LateAmountBox As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents CompanyEmailBox As System.Windows.Forms.TextBox
    Friend WithEvents StateCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PhoneCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FaxCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CompanyPhoneBox As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents ZipCodeBox As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents CityCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents StateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CompanyCityBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CompanyFaxBox As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents CompanyAddress2Box As System.Windows.Forms.TextBox
    Friend WithEvents NameCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CompanyAddress1Box As System.Windows.Forms.TextBox
    Friend WithEvents CompanyNameCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ContactCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CompanyNameBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents UseLogonCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents UserNameBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents LogonPanel As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Setup_Wizard))
        Me.LateDayPicker = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.RollDayCaptionLabel = New System.Windows.Forms.Label()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.LateAmountBox = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.CompanyEmailBox = New System.Windows.Forms.TextBox()
        Me.StateCombo = New System.Windows.Forms.ComboBox()
        Me.PhoneCaptionLabel = New System.Windows.Forms.Label()
        Me.FaxCaptionLabel = New System.Windows.Forms.Label()
        Me.CompanyPhoneBox = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.ZipCodeBox = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.CityCaptionLabel = New System.Windows.Forms.Label()
        Me.StateCaptionLabel = New System.Windows.Forms.Label()
        Me.CompanyCityBox = New System.Windows.Forms.TextBox()
        Me.AddressCaptionLabel = New System.Windows.Forms.Label()
        Me.CompanyFaxBox = New DordeTia.Components.FunctionalityClass.MaskEdit()
        Me.CompanyAddress2Box = New System.Windows.Forms.TextBox()
        Me.NameCaptionLabel = New System.Windows.Forms.Label()
        Me.CompanyAddress1Box = New System.Windows.Forms.TextBox()
        Me.CompanyNameCaptionLabel = New System.Windows.Forms.Label()
        Me.ContactCaptionLabel = New System.Windows.Forms.Label()
        Me.CompanyNameBox = New System.Windows.Forms.TextBox()
        Me.ZipCaptionLabel = New System.Windows.Forms.Label()
        Me.UseLogonCheck = New System.Windows.Forms.CheckBox()
        Me.PasswordBox = New System.Windows.Forms.TextBox()
        Me.PasswordCaptionLabel = New System.Windows.Forms.Label()
        Me.UserNameBox = New System.Windows.Forms.TextBox()
        Me.UserNameCaptionLabel = New System.Windows.Forms.Label()
        Me.LogonPanel = New System.Windows.Forms.Panel()
        Me.RollCaptionLabel = New System.Windows.Forms.Label()
        Me.LastRollPicker = New System.Windows.Forms.DateTimePicker()
        Me.LastFeePicker = New System.Windows.Forms.DateTimePicker()
        Me.FeeCaptionLabel = New System.Windows.Forms.Label()
        Me.OwnerPanel = New System.Windows.Forms.Panel()
        Me.CompanyHeader = New DordeTia.Components.AppearanceClass.GradientLabel()
        Me.BillingPanel = New System.Windows.Forms.Panel()
        Me.BillingHeader = New DordeTia.Components.AppearanceClass.GradientLabel()
        CType(Me.LateDayPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LogonPanel.SuspendLayout()
        Me.OwnerPanel.SuspendLayout()
        Me.BillingPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'LateDayPicker
        '
        Me.LateDayPicker.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LateDayPicker.Location = New System.Drawing.Point(163, 39)
        Me.LateDayPicker.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.LateDayPicker.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LateDayPicker.Name = StringResolver.GetString(-780208056)
        Me.LateDayPicker.Size = New System.Drawing.Size(56, 21)
        Me.LateDayPicker.TabIndex = 430
        Me.LateDayPicker.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(13, 38)
        Me.Label11.Name = StringResolver.GetString(-780208038)
        Me.Label11.Size = New System.Drawing.Size(144, 19)
        Me.Label11.TabIndex = 407
        Me.Label11.Text = StringResolver.GetString(-780208020)
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.BackColor = System.Drawing.SystemColors.Control
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CloseButton.Location = New System.Drawing.Point(715, 357)
        Me.CloseButton.Name = StringResolver.GetString(-780212399)
        Me.CloseButton.Size = New System.Drawing.Size(112, 29)
        Me.CloseButton.TabIndex = 419
        Me.CloseButton.Text = StringResolver.GetString(-780208114)
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'RollDayCaptionLabel
        '
        Me.RollDayCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.RollDayCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollDayCaptionLabel.Location = New System.Drawing.Point(13, 9)
        Me.RollDayCaptionLabel.Name = StringResolver.GetString(-780208112)
        Me.RollDayCaptionLabel.Size = New System.Drawing.Size(144, 19)
        Me.RollDayCaptionLabel.TabIndex = 406
        Me.RollDayCaptionLabel.Text = StringResolver.GetString(-780208094)
        Me.RollDayCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NextButton
        '
        Me.NextButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NextButton.BackColor = System.Drawing.SystemColors.Control
        Me.NextButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NextButton.Location = New System.Drawing.Point(597, 357)
        Me.NextButton.Name = StringResolver.GetString(-780208072)
        Me.NextButton.Size = New System.Drawing.Size(112, 29)
        Me.NextButton.TabIndex = 418
        Me.NextButton.Text = StringResolver.GetString(-780207671)
        Me.NextButton.UseVisualStyleBackColor = True
        '
        'LateAmountBox
        '
        Me.LateAmountBox.Location = New System.Drawing.Point(163, 9)
        Me.LateAmountBox.MaskFormat = StringResolver.GetString(-780207652)
        Me.LateAmountBox.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Currency
        Me.LateAmountBox.MaxLength = 10
        Me.LateAmountBox.Name = StringResolver.GetString(-780207639)
        Me.LateAmountBox.Size = New System.Drawing.Size(80, 21)
        Me.LateAmountBox.TabIndex = 417
        Me.LateAmountBox.Text = StringResolver.GetString(-780207621)
        Me.LateAmountBox.UseValidation = True
        '
        'CompanyEmailBox
        '
        Me.CompanyEmailBox.Location = New System.Drawing.Point(167, 258)
        Me.CompanyEmailBox.MaxLength = 150
        Me.CompanyEmailBox.Name = StringResolver.GetString(-780207730)
        Me.CompanyEmailBox.Size = New System.Drawing.Size(246, 21)
        Me.CompanyEmailBox.TabIndex = 416
        '
        'StateCombo
        '
        Me.StateCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StateCombo.DropDownWidth = 101
        Me.StateCombo.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCombo.Location = New System.Drawing.Point(167, 122)
        Me.StateCombo.Name = StringResolver.GetString(-780207728)
        Me.StateCombo.Size = New System.Drawing.Size(101, 21)
        Me.StateCombo.TabIndex = 412
        '
        'PhoneCaptionLabel
        '
        Me.PhoneCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.PhoneCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneCaptionLabel.Location = New System.Drawing.Point(13, 261)
        Me.PhoneCaptionLabel.Name = StringResolver.GetString(-780207709)
        Me.PhoneCaptionLabel.Size = New System.Drawing.Size(96, 19)
        Me.PhoneCaptionLabel.TabIndex = 428
        Me.PhoneCaptionLabel.Text = StringResolver.GetString(-780207692)
        Me.PhoneCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FaxCaptionLabel
        '
        Me.FaxCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.FaxCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxCaptionLabel.Location = New System.Drawing.Point(13, 222)
        Me.FaxCaptionLabel.Name = StringResolver.GetString(-780207687)
        Me.FaxCaptionLabel.Size = New System.Drawing.Size(96, 20)
        Me.FaxCaptionLabel.TabIndex = 427
        Me.FaxCaptionLabel.Text = StringResolver.GetString(-780207798)
        Me.FaxCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyPhoneBox
        '
        Me.CompanyPhoneBox.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyPhoneBox.Location = New System.Drawing.Point(167, 190)
        Me.CompanyPhoneBox.MaskFormat = StringResolver.GetString(-780207784)
        Me.CompanyPhoneBox.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Phone
        Me.CompanyPhoneBox.MaxLength = 15
        Me.CompanyPhoneBox.Name = StringResolver.GetString(-780207756)
        Me.CompanyPhoneBox.Size = New System.Drawing.Size(157, 20)
        Me.CompanyPhoneBox.TabIndex = 414
        Me.CompanyPhoneBox.UseValidation = True
        '
        'ZipCodeBox
        '
        Me.ZipCodeBox.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipCodeBox.Location = New System.Drawing.Point(167, 151)
        Me.ZipCodeBox.MaskFormat = StringResolver.GetString(-780207866)
        Me.ZipCodeBox.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.ZipCode
        Me.ZipCodeBox.MaxLength = 5
        Me.ZipCodeBox.Name = StringResolver.GetString(-780207862)
        Me.ZipCodeBox.Size = New System.Drawing.Size(123, 20)
        Me.ZipCodeBox.TabIndex = 413
        Me.ZipCodeBox.UseValidation = True
        '
        'CityCaptionLabel
        '
        Me.CityCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.CityCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityCaptionLabel.Location = New System.Drawing.Point(16, 154)
        Me.CityCaptionLabel.Name = StringResolver.GetString(-780212461)
        Me.CityCaptionLabel.Size = New System.Drawing.Size(93, 20)
        Me.CityCaptionLabel.TabIndex = 425
        Me.CityCaptionLabel.Text = StringResolver.GetString(-780207844)
        Me.CityCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StateCaptionLabel
        '
        Me.StateCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.StateCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCaptionLabel.Location = New System.Drawing.Point(13, 125)
        Me.StateCaptionLabel.Name = StringResolver.GetString(-780212257)
        Me.StateCaptionLabel.Size = New System.Drawing.Size(96, 19)
        Me.StateCaptionLabel.TabIndex = 424
        Me.StateCaptionLabel.Text = StringResolver.GetString(-780207828)
        Me.StateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyCityBox
        '
        Me.CompanyCityBox.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyCityBox.Location = New System.Drawing.Point(167, 93)
        Me.CompanyCityBox.MaxLength = 15
        Me.CompanyCityBox.Name = StringResolver.GetString(-780207823)
        Me.CompanyCityBox.Size = New System.Drawing.Size(201, 20)
        Me.CompanyCityBox.TabIndex = 411
        '
        'AddressCaptionLabel
        '
        Me.AddressCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.AddressCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressCaptionLabel.Location = New System.Drawing.Point(13, 96)
        Me.AddressCaptionLabel.Name = StringResolver.GetString(-780212016)
        Me.AddressCaptionLabel.Size = New System.Drawing.Size(96, 19)
        Me.AddressCaptionLabel.TabIndex = 423
        Me.AddressCaptionLabel.Text = StringResolver.GetString(-780206398)
        Me.AddressCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyFaxBox
        '
        Me.CompanyFaxBox.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyFaxBox.Location = New System.Drawing.Point(167, 219)
        Me.CompanyFaxBox.MaskFormat = StringResolver.GetString(-780207784)
        Me.CompanyFaxBox.MaskType = DordeTia.Components.FunctionalityClass.MaskEdit.MaskedTypes.Phone
        Me.CompanyFaxBox.MaxLength = 15
        Me.CompanyFaxBox.Name = StringResolver.GetString(-780206378)
        Me.CompanyFaxBox.Size = New System.Drawing.Size(157, 20)
        Me.CompanyFaxBox.TabIndex = 415
        Me.CompanyFaxBox.UseValidation = True
        '
        'CompanyAddress2Box
        '
        Me.CompanyAddress2Box.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyAddress2Box.Location = New System.Drawing.Point(167, 64)
        Me.CompanyAddress2Box.MaxLength = 20
        Me.CompanyAddress2Box.Name = StringResolver.GetString(-780206374)
        Me.CompanyAddress2Box.Size = New System.Drawing.Size(201, 20)
        Me.CompanyAddress2Box.TabIndex = 410
        '
        'NameCaptionLabel
        '
        Me.NameCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.NameCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameCaptionLabel.Location = New System.Drawing.Point(13, 67)
        Me.NameCaptionLabel.Name = StringResolver.GetString(-780211357)
        Me.NameCaptionLabel.Size = New System.Drawing.Size(96, 19)
        Me.NameCaptionLabel.TabIndex = 422
        Me.NameCaptionLabel.Text = StringResolver.GetString(-780206356)
        Me.NameCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyAddress1Box
        '
        Me.CompanyAddress1Box.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyAddress1Box.Location = New System.Drawing.Point(167, 35)
        Me.CompanyAddress1Box.MaxLength = 30
        Me.CompanyAddress1Box.Name = StringResolver.GetString(-780206339)
        Me.CompanyAddress1Box.Size = New System.Drawing.Size(201, 20)
        Me.CompanyAddress1Box.TabIndex = 409
        '
        'CompanyNameCaptionLabel
        '
        Me.CompanyNameCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.CompanyNameCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyNameCaptionLabel.Location = New System.Drawing.Point(13, 8)
        Me.CompanyNameCaptionLabel.Name = StringResolver.GetString(-780211669)
        Me.CompanyNameCaptionLabel.Size = New System.Drawing.Size(96, 20)
        Me.CompanyNameCaptionLabel.TabIndex = 420
        Me.CompanyNameCaptionLabel.Text = StringResolver.GetString(-780206449)
        Me.CompanyNameCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContactCaptionLabel
        '
        Me.ContactCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.ContactCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactCaptionLabel.Location = New System.Drawing.Point(13, 38)
        Me.ContactCaptionLabel.Name = StringResolver.GetString(-780211278)
        Me.ContactCaptionLabel.Size = New System.Drawing.Size(96, 19)
        Me.ContactCaptionLabel.TabIndex = 421
        Me.ContactCaptionLabel.Text = StringResolver.GetString(-780206437)
        Me.ContactCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyNameBox
        '
        Me.CompanyNameBox.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyNameBox.Location = New System.Drawing.Point(167, 5)
        Me.CompanyNameBox.MaxLength = 40
        Me.CompanyNameBox.Name = StringResolver.GetString(-780206424)
        Me.CompanyNameBox.Size = New System.Drawing.Size(246, 20)
        Me.CompanyNameBox.TabIndex = 408
        '
        'ZipCaptionLabel
        '
        Me.ZipCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.ZipCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipCaptionLabel.Location = New System.Drawing.Point(13, 193)
        Me.ZipCaptionLabel.Name = StringResolver.GetString(-780206403)
        Me.ZipCaptionLabel.Size = New System.Drawing.Size(96, 19)
        Me.ZipCaptionLabel.TabIndex = 426
        Me.ZipCaptionLabel.Text = StringResolver.GetString(-780206514)
        Me.ZipCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UseLogonCheck
        '
        Me.UseLogonCheck.BackColor = System.Drawing.Color.Transparent
        Me.UseLogonCheck.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UseLogonCheck.ForeColor = System.Drawing.Color.Black
        Me.UseLogonCheck.Location = New System.Drawing.Point(146, 61)
        Me.UseLogonCheck.Name = StringResolver.GetString(-780206502)
        Me.UseLogonCheck.Size = New System.Drawing.Size(134, 19)
        Me.UseLogonCheck.TabIndex = 14
        Me.UseLogonCheck.Text = StringResolver.GetString(-780206483)
        Me.UseLogonCheck.UseVisualStyleBackColor = False
        '
        'PasswordBox
        '
        Me.PasswordBox.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordBox.Location = New System.Drawing.Point(146, 37)
        Me.PasswordBox.MaxLength = 12
        Me.PasswordBox.Name = StringResolver.GetString(-780206591)
        Me.PasswordBox.PasswordChar = "*"c
        Me.PasswordBox.Size = New System.Drawing.Size(157, 20)
        Me.PasswordBox.TabIndex = 13
        '
        'PasswordCaptionLabel
        '
        Me.PasswordCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.PasswordCaptionLabel.Location = New System.Drawing.Point(8, 40)
        Me.PasswordCaptionLabel.Name = StringResolver.GetString(-780206576)
        Me.PasswordCaptionLabel.Size = New System.Drawing.Size(101, 19)
        Me.PasswordCaptionLabel.TabIndex = 209
        Me.PasswordCaptionLabel.Text = StringResolver.GetString(-780210775)
        '
        'UserNameBox
        '
        Me.UserNameBox.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameBox.Location = New System.Drawing.Point(146, 5)
        Me.UserNameBox.MaxLength = 12
        Me.UserNameBox.Name = StringResolver.GetString(-780206558)
        Me.UserNameBox.Size = New System.Drawing.Size(157, 20)
        Me.UserNameBox.TabIndex = 12
        '
        'UserNameCaptionLabel
        '
        Me.UserNameCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.UserNameCaptionLabel.Location = New System.Drawing.Point(8, 8)
        Me.UserNameCaptionLabel.Name = StringResolver.GetString(-780206539)
        Me.UserNameCaptionLabel.Size = New System.Drawing.Size(101, 19)
        Me.UserNameCaptionLabel.TabIndex = 208
        Me.UserNameCaptionLabel.Text = StringResolver.GetString(-780206137)
        '
        'LogonPanel
        '
        Me.LogonPanel.BackColor = System.Drawing.Color.FromArgb(222, 231, 255)
        Me.LogonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogonPanel.Controls.Add(Me.PasswordCaptionLabel)
        Me.LogonPanel.Controls.Add(Me.UserNameBox)
        Me.LogonPanel.Controls.Add(Me.UseLogonCheck)
        Me.LogonPanel.Controls.Add(Me.PasswordBox)
        Me.LogonPanel.Controls.Add(Me.UserNameCaptionLabel)
        Me.LogonPanel.Location = New System.Drawing.Point(16, 167)
        Me.LogonPanel.Name = StringResolver.GetString(-780211834)
        Me.LogonPanel.Size = New System.Drawing.Size(320, 112)
        Me.LogonPanel.TabIndex = 431
        '
        'RollCaptionLabel
        '
        Me.RollCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.RollCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollCaptionLabel.Location = New System.Drawing.Point(13, 85)
        Me.RollCaptionLabel.Name = StringResolver.GetString(-780206121)
        Me.RollCaptionLabel.Size = New System.Drawing.Size(144, 19)
        Me.RollCaptionLabel.TabIndex = 432
        Me.RollCaptionLabel.Text = StringResolver.GetString(-780206119)
        Me.RollCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LastRollPicker
        '
        Me.LastRollPicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.LastRollPicker.Location = New System.Drawing.Point(163, 84)
        Me.LastRollPicker.Name = StringResolver.GetString(-780206084)
        Me.LastRollPicker.Size = New System.Drawing.Size(105, 21)
        Me.LastRollPicker.TabIndex = 433
        '
        'LastFeePicker
        '
        Me.LastFeePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.LastFeePicker.Location = New System.Drawing.Point(163, 115)
        Me.LastFeePicker.Name = StringResolver.GetString(-780206193)
        Me.LastFeePicker.Size = New System.Drawing.Size(105, 21)
        Me.LastFeePicker.TabIndex = 435
        '
        'FeeCaptionLabel
        '
        Me.FeeCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.FeeCaptionLabel.Font = New System.Drawing.Font(StringResolver.GetString(-780211692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FeeCaptionLabel.Location = New System.Drawing.Point(13, 116)
        Me.FeeCaptionLabel.Name = StringResolver.GetString(-780206191)
        Me.FeeCaptionLabel.Size = New System.Drawing.Size(144, 19)
        Me.FeeCaptionLabel.TabIndex = 434
        Me.FeeCaptionLabel.Text = StringResolver.GetString(-780206173)
        Me.FeeCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OwnerPanel
        '
        Me.OwnerPanel.BackColor = System.Drawing.Color.FromArgb(222, 231, 255)
        Me.OwnerPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OwnerPanel.Controls.Add(Me.CompanyNameBox)
        Me.OwnerPanel.Controls.Add(Me.ZipCaptionLabel)
        Me.OwnerPanel.Controls.Add(Me.ContactCaptionLabel)
        Me.OwnerPanel.Controls.Add(Me.CompanyNameCaptionLabel)
        Me.OwnerPanel.Controls.Add(Me.NameCaptionLabel)
        Me.OwnerPanel.Controls.Add(Me.AddressCaptionLabel)
        Me.OwnerPanel.Controls.Add(Me.StateCaptionLabel)
        Me.OwnerPanel.Controls.Add(Me.CityCaptionLabel)
        Me.OwnerPanel.Controls.Add(Me.FaxCaptionLabel)
        Me.OwnerPanel.Controls.Add(Me.PhoneCaptionLabel)
        Me.OwnerPanel.Controls.Add(Me.StateCombo)
        Me.OwnerPanel.Controls.Add(Me.CompanyAddress1Box)
        Me.OwnerPanel.Controls.Add(Me.CompanyAddress2Box)
        Me.OwnerPanel.Controls.Add(Me.CompanyEmailBox)
        Me.OwnerPanel.Controls.Add(Me.CompanyFaxBox)
        Me.OwnerPanel.Controls.Add(Me.CompanyPhoneBox)
        Me.OwnerPanel.Controls.Add(Me.CompanyCityBox)
        Me.OwnerPanel.Controls.Add(Me.ZipCodeBox)
        Me.OwnerPanel.Location = New System.Drawing.Point(12, 36)
        Me.OwnerPanel.Name = StringResolver.GetString(-780206265)
        Me.OwnerPanel.Size = New System.Drawing.Size(436, 309)
        Me.OwnerPanel.TabIndex = 437
        '
        'CompanyHeader
        '
        Me.CompanyHeader.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.CompanyHeader.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.CompanyHeader.Caption = StringResolver.GetString(-780206264)
        Me.CompanyHeader.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyHeader.ForeColor = System.Drawing.Color.Black
        Me.CompanyHeader.Location = New System.Drawing.Point(12, 12)
        Me.CompanyHeader.Name = StringResolver.GetString(-780206246)
        Me.CompanyHeader.Size = New System.Drawing.Size(436, 24)
        Me.CompanyHeader.TabIndex = 436
        '
        'BillingPanel
        '
        Me.BillingPanel.BackColor = System.Drawing.Color.FromArgb(222, 231, 255)
        Me.BillingPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BillingPanel.Controls.Add(Me.RollDayCaptionLabel)
        Me.BillingPanel.Controls.Add(Me.LateAmountBox)
        Me.BillingPanel.Controls.Add(Me.Label11)
        Me.BillingPanel.Controls.Add(Me.LateDayPicker)
        Me.BillingPanel.Controls.Add(Me.LastFeePicker)
        Me.BillingPanel.Controls.Add(Me.LogonPanel)
        Me.BillingPanel.Controls.Add(Me.FeeCaptionLabel)
        Me.BillingPanel.Controls.Add(Me.RollCaptionLabel)
        Me.BillingPanel.Controls.Add(Me.LastRollPicker)
        Me.BillingPanel.Location = New System.Drawing.Point(463, 36)
        Me.BillingPanel.Name = StringResolver.GetString(-780206217)
        Me.BillingPanel.Size = New System.Drawing.Size(363, 309)
        Me.BillingPanel.TabIndex = 439
        '
        'BillingHeader
        '
        Me.BillingHeader.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.BillingHeader.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.BillingHeader.Caption = StringResolver.GetString(-780206216)
        Me.BillingHeader.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillingHeader.ForeColor = System.Drawing.Color.Black
        Me.BillingHeader.Location = New System.Drawing.Point(463, 12)
        Me.BillingHeader.Name = StringResolver.GetString(-780206325)
        Me.BillingHeader.Size = New System.Drawing.Size(363, 24)
        Me.BillingHeader.TabIndex = 438
        '
        'Setup_Wizard
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(839, 398)
        Me.Controls.Add(Me.BillingPanel)
        Me.Controls.Add(Me.BillingHeader)
        Me.Controls.Add(Me.OwnerPanel)
        Me.Controls.Add(Me.CompanyHeader)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.NextButton)
        Me.Font = New System.Drawing.Font(StringResolver.GetString(-780210538), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject(StringResolver.GetString(-780211974)), System.Drawing.Icon)
        Me.Name = StringResolver.GetString(-780206300)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringResolver.GetString(-780206285)
        CType(Me.LateDayPicker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LogonPanel.ResumeLayout(False)
        Me.LogonPanel.PerformLayout()
        Me.OwnerPanel.ResumeLayout(False)
        Me.OwnerPanel.PerformLayout()
        Me.BillingPanel.ResumeLayout(False)
        Me.BillingPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
