Partial Class PaymentForm
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'The layout the designer file lost: its controls are laid out as the same-named controls of
    'Adjustments (the same upgraded form, see README); Amount and CheckNo, which Adjustments lacks,
    'take the row of its AdjustmentType. Nothing in the first commit handles any of them.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.Command1 = New Button With {.Name = "Command1", .Location = New Point(480, 323), .Size = New Size(120, 28), .Text = StringResolver.GetString(-780226562), .Visible = False}
        Me.Command2 = New Button With {.Name = "Command2", .Location = New Point(480, 395), .Size = New Size(120, 28), .Text = StringResolver.GetString(-780213414)}
        Me.Command0 = New Button With {.Name = "Command0", .Location = New Point(480, 355), .Size = New Size(120, 28), .Text = StringResolver.GetString(-780212358), .Visible = False}
        Me.Panel2 = New Panel With {.Name = "Panel2", .Location = New Point(8, 187), .Size = New Size(464, 232)}
        Me._Label1_12 = New Label With {.Name = "_Label1_12", .Location = New Point(240, 104), .Size = New Size(107, 20), .Text = StringResolver.GetString(-780228856)}
        Me._Label2_3 = New Label With {.Name = "_Label2_3", .Location = New Point(136, 152), .Size = New Size(78, 20), .Text = StringResolver.GetString(-780229842)}
        Me._Label1_13 = New Label With {.Name = "_Label1_13", .Location = New Point(224, 128), .Size = New Size(117, 19), .Text = StringResolver.GetString(-780228821)}
        Me._Label1_14 = New Label With {.Name = "_Label1_14", .Location = New Point(240, 160), .Size = New Size(107, 19), .Text = StringResolver.GetString(-780229418)}
        Me.DatePayment = New DateTimePicker With {.Name = "DatePayment", .Location = New Point(136, 8), .Size = New Size(106, 20)}
        Me._Label2_1 = New Label With {.Name = "_Label2_1", .Location = New Point(136, 96), .Size = New Size(78, 19), .Text = StringResolver.GetString(-780229842)}
        Me._Label1_9 = New Label With {.Name = "_Label1_9", .Location = New Point(8, 128), .Size = New Size(120, 20), .Text = StringResolver.GetString(-780229461)}
        Me.TotalPaid = New DordeTia.Components.FunctionalityClass.MaskEdit With {.Name = "TotalPaid", .Location = New Point(352, 200), .Size = New Size(96, 20), .Text = StringResolver.GetString(-780207621)}
        Me._Label2_0 = New Label With {.Name = "_Label2_0", .Location = New Point(136, 72), .Size = New Size(78, 20), .Text = StringResolver.GetString(-780229842)}
        Me.OtherPaid = New DordeTia.Components.FunctionalityClass.MaskEdit With {.Name = "OtherPaid", .Location = New Point(352, 160), .Size = New Size(96, 20), .Text = StringResolver.GetString(-780207621)}
        Me._Label1_7 = New Label With {.Name = "_Label1_7", .Location = New Point(24, 72), .Size = New Size(104, 20), .Text = StringResolver.GetString(-780229398)}
        Me.LateCharge = New DordeTia.Components.FunctionalityClass.MaskEdit With {.Name = "LateCharge", .Location = New Point(352, 128), .Size = New Size(96, 20), .Text = StringResolver.GetString(-780207621)}
        Me.DepositPaid = New DordeTia.Components.FunctionalityClass.MaskEdit With {.Name = "DepositPaid", .Location = New Point(352, 104), .Size = New Size(96, 20), .Text = StringResolver.GetString(-780207621)}
        Me.RentPaid = New DordeTia.Components.FunctionalityClass.MaskEdit With {.Name = "RentPaid", .Location = New Point(352, 72), .Size = New Size(96, 20), .Text = StringResolver.GetString(-780207621)}
        Me._Label1_10 = New Label With {.Name = "_Label1_10", .Location = New Point(24, 152), .Size = New Size(104, 20), .Text = StringResolver.GetString(-780229550)}
        Me._Label2_2 = New Label With {.Name = "_Label2_2", .Location = New Point(136, 128), .Size = New Size(78, 20), .Text = StringResolver.GetString(-780229842)}
        Me._Label1_8 = New Label With {.Name = "_Label1_8", .Location = New Point(24, 96), .Size = New Size(104, 19), .Text = StringResolver.GetString(-780229491)}
        Me._Label1_4 = New Label With {.Name = "_Label1_4", .Location = New Point(8, 8), .Size = New Size(130, 20), .Text = StringResolver.GetString(-780229518)}
        Me.Line1 = New Label With {.Name = "Line1", .Location = New Point(136, 192), .Size = New Size(308, 2)}
        Me._Label1_15 = New Label With {.Name = "_Label1_15", .Location = New Point(16, 200), .Size = New Size(107, 20), .Text = StringResolver.GetString(-780228693)}
        Me._Label1_16 = New Label With {.Name = "_Label1_16", .Location = New Point(232, 200), .Size = New Size(107, 20), .Text = StringResolver.GetString(-780228792)}
        Me._Label2_4 = New Label With {.Name = "_Label2_4", .Location = New Point(136, 200), .Size = New Size(78, 20), .Text = StringResolver.GetString(-780229842)}
        Me._Label1_11 = New Label With {.Name = "_Label1_11", .Location = New Point(264, 72), .Size = New Size(78, 20), .Text = StringResolver.GetString(-780228748)}
        Me._Label1_5 = New Label With {.Name = "_Label1_5", .Location = New Point(232, 40), .Size = New Size(106, 20)}
        Me.Amount = New DordeTia.Components.FunctionalityClass.MaskEdit With {.Name = "Amount", .Location = New Point(352, 40), .Size = New Size(96, 20)}
        Me._Label1_6 = New Label With {.Name = "_Label1_6", .Location = New Point(8, 40), .Size = New Size(120, 20)}
        Me.CheckNo = New TextBox With {.Name = "CheckNo", .Location = New Point(136, 40), .Size = New Size(96, 20)}
        Me.PaneCaption2 = New DordeTia.Components.AppearanceClass.GradientLabel With {.Name = "PaneCaption2", .Location = New Point(8, 163), .Size = New Size(464, 24), .Caption = StringResolver.GetString(-780229608)}
        Me.Panel1 = New Panel With {.Name = "Panel1", .Location = New Point(8, 32), .Size = New Size(464, 125)}
        Me.ListBox2 = New ListBox With {.Name = "ListBox2", .Location = New Point(472, 48), .Size = New Size(34, 15), .Visible = False}
        Me.ListBox1 = New ListBox With {.Name = "ListBox1", .Location = New Point(472, 40), .Size = New Size(34, 15), .Visible = False}
        Me.ComboBox1 = New ComboBox With {.Name = "ComboBox1", .Location = New Point(464, 8), .Size = New Size(54, 21), .Visible = False}
        Me.AddList = New ListBox With {.Name = "AddList", .Location = New Point(136, 68), .Size = New Size(312, 43)}
        Me.UnitNumber = New ComboBox With {.Name = "UnitNumber", .Location = New Point(136, 36), .Size = New Size(312, 21)}
        Me._Label1_0 = New Label With {.Name = "_Label1_0", .Location = New Point(8, 60), .Size = New Size(125, 20), .Text = StringResolver.GetString(-780228646)}
        Me._Label1_3 = New Label With {.Name = "_Label1_3", .Location = New Point(8, 36), .Size = New Size(125, 19), .Text = StringResolver.GetString(-780228616)}
        Me.ListBox3 = New ListBox With {.Name = "ListBox3", .Location = New Point(492, 51), .Size = New Size(34, 15), .Visible = False}
        Me.PropertyBox = New ComboBox With {.Name = "PropertyBox", .Location = New Point(136, 8), .Size = New Size(312, 21)}
        Me.Label2 = New Label With {.Name = "Label2", .Location = New Point(79, 11), .Size = New Size(49, 13), .Text = StringResolver.GetString(-780229624)}
        Me.ComboBox2 = New ComboBox With {.Name = "ComboBox2", .Location = New Point(552, 51), .Size = New Size(25, 21), .Visible = False}
        Me.PaneCaption1 = New DordeTia.Components.AppearanceClass.GradientLabel With {.Name = "PaneCaption1", .Location = New Point(8, 8), .Size = New Size(464, 24), .Caption = StringResolver.GetString(-780221451)}
        Me.Panel1.Controls.AddRange(New Control() {Me.ListBox2, Me.ListBox1, Me.ComboBox1, Me.AddList, Me.UnitNumber, Me._Label1_0, Me._Label1_3, Me.PropertyBox, Me.Label2})
        Me.Panel2.Controls.AddRange(New Control() {Me._Label1_12, Me._Label2_3, Me._Label1_13, Me._Label1_14, Me.DatePayment, Me._Label2_1, Me._Label1_9, Me.TotalPaid, Me._Label2_0, Me.OtherPaid, Me._Label1_7, Me.LateCharge, Me.DepositPaid, Me.RentPaid, Me._Label1_10, Me._Label2_2, Me._Label1_8, Me._Label1_4, Me.Line1, Me._Label1_15, Me._Label1_16, Me._Label2_4, Me._Label1_11, Me._Label1_5, Me.Amount, Me._Label1_6, Me.CheckNo})
        Me.Controls.AddRange(New Control() {Me.Command1, Me.Command2, Me.Command0, Me.Panel2, Me.PaneCaption2, Me.Panel1, Me.ListBox3, Me.ComboBox2, Me.PaneCaption1})
        Me.ClientSize = New Size(616, 446)
        Me.Name = "PaymentForm"
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents Command1 As System.Windows.Forms.Button
    Friend WithEvents Command2 As System.Windows.Forms.Button
    Friend WithEvents Command0 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents _Label1_12 As System.Windows.Forms.Label
    Friend WithEvents _Label2_3 As System.Windows.Forms.Label
    Friend WithEvents _Label1_13 As System.Windows.Forms.Label
    Friend WithEvents _Label1_14 As System.Windows.Forms.Label
    Friend WithEvents DatePayment As System.Windows.Forms.DateTimePicker
    Friend WithEvents _Label2_1 As System.Windows.Forms.Label
    Friend WithEvents _Label1_9 As System.Windows.Forms.Label
    Friend WithEvents TotalPaid As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents _Label2_0 As System.Windows.Forms.Label
    Friend WithEvents OtherPaid As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents _Label1_7 As System.Windows.Forms.Label
    Friend WithEvents LateCharge As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents DepositPaid As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents RentPaid As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents _Label1_10 As System.Windows.Forms.Label
    Friend WithEvents _Label2_2 As System.Windows.Forms.Label
    Friend WithEvents _Label1_8 As System.Windows.Forms.Label
    Friend WithEvents _Label1_4 As System.Windows.Forms.Label
    Friend WithEvents Line1 As System.Windows.Forms.Label
    Friend WithEvents _Label1_15 As System.Windows.Forms.Label
    Friend WithEvents _Label1_16 As System.Windows.Forms.Label
    Friend WithEvents _Label2_4 As System.Windows.Forms.Label
    Friend WithEvents _Label1_11 As System.Windows.Forms.Label
    Friend WithEvents _Label1_5 As System.Windows.Forms.Label
    Friend WithEvents Amount As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents _Label1_6 As System.Windows.Forms.Label
    Friend WithEvents CheckNo As System.Windows.Forms.TextBox
    Friend WithEvents PaneCaption2 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents AddList As System.Windows.Forms.ListBox
    Friend WithEvents UnitNumber As System.Windows.Forms.ComboBox
    Friend WithEvents _Label1_0 As System.Windows.Forms.Label
    Friend WithEvents _Label1_3 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents PropertyBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents PaneCaption1 As DordeTia.Components.AppearanceClass.GradientLabel

End Class
