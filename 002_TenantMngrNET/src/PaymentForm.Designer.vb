Partial Class PaymentForm
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
