Partial Public Class Unit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields declared Public are reachable from outside the assembly, unlike the Friend ones.
    ''' </summary>
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Description As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents UnitZip As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents UnitCity As System.Windows.Forms.TextBox
    Public WithEvents UnitAddr2 As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GridTab As System.Windows.Forms.TabPage
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ListTab As System.Windows.Forms.TabPage
    Friend WithEvents ListPanel As System.Windows.Forms.Panel
    Friend WithEvents ItemList As System.Windows.Forms.ListView
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents LabelValue As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown keeps a Decimal Value within Minimum..Maximum, so fee amounts and grace
    ''' periods are bounded by those settings; assigning an out-of-range Value in code throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents FeeAmount As System.Windows.Forms.NumericUpDown
    Friend WithEvents BalloonTip As DevComponents.DotNetBar.BalloonTip
End Class
