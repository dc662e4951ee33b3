Partial Class Startup
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DisplayWorkToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewRemindersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveInTask As SteepValley.Windows.Forms.ThemedControls.XPTaskBox
    Friend WithEvents VisitSite As System.Windows.Forms.LinkLabel
    Friend WithEvents DateLink1 As System.Windows.Forms.LinkLabel
    Friend WithEvents DateLink2 As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ActivateButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents backupProperty As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents rentRollButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AddVendorButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ManageInventoryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ManagePOButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ManageCorrectiveButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonPanel7 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonTabItem2 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents RibbonBar6 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UnitIdCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UnitNameCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PropertyIdCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PropertyNameCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FormFileBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents printForm As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DateLink3 As System.Windows.Forms.LinkLabel
    Friend WithEvents HelpButton1 As DevComponents.DotNetBar.ButtonItem
End Class
