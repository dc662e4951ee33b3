' Defines the main ribbon-style window of the program as one part of the partial class Startup. It
' declares the window's controls, some shared and per-window state fields, the constructor and the
' disposal override. The controls mix DotNetBar ribbon items, SteepValley themed task boxes, a
' rich text box and standard Windows Forms dialogs, buttons and list boxes. The constructor runs
' InitializeComponent, and Dispose releases the component container before handing off to the base
' form.
Imports SteepValley.Windows.Forms.ThemedControls
Imports DevComponents.DotNetBar

Partial Public Class Startup : Inherits Office2007RibbonForm
    ''' <summary>
    ''' This container belongs to the form, and Dispose releases it only when it holds an object.
    ''' Until something assigns it, it stays Nothing.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, Handles clauses in any part of this class
    ''' attach to whatever instance a field holds at that moment. Assigning a new object to a field
    ''' moves those handlers to the new object. Friend scope lets other code in the same assembly
    ''' reach each control directly.
    ''' </summary>
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents DotNetBarManager1 As DevComponents.DotNetBar.DotNetBarManager
    Friend WithEvents barBottomDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents barLeftDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents barRightDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents barTopDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents RibbonControl2 As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents ribbonPanel1 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents ribbonPanel2 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents ribbonPanel3 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer3 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents PropertyAdmin As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ExportButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer5 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer6 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents PropertyButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonTabItemGroup1 As DevComponents.DotNetBar.RibbonTabItemGroup
    Friend WithEvents RibbonPanel4 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents PropertyRibbon As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents RibbonTabItem1 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents RibbonBar2 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents RibbonPanel5 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents Reports As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents RibbonBar1 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents TabItem3 As DevComponents.DotNetBar.TabItem
    Friend WithEvents ManageUnit As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MakePayment As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AdjustmentsMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ViewPayments As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ApplyChargesMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MonthlyCredits As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar3 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents AboutIt As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PopupHelp As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SecurityButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenProperty As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer8 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents rptTenantInfo As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents rptTenantBalance As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents rptSecurityDeposit As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar4 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ItemContainer9 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents rptUnitInfo As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents rptFloorplan As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents rptUnitVacancy As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer10 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents rptLeaseExpiration As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents rptRentDue As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer11 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents rptNoticeGiven As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents rptTraffic As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonPanel6 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents workOrders As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents RibbonBar5 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents NewProperty As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer7 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents GlobalRent As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents LeaseExpiresTask As SteepValley.Windows.Forms.ThemedControls.XPTaskBox
    Friend WithEvents MoveInButton As System.Windows.Forms.Button
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents moveOutTask As SteepValley.Windows.Forms.ThemedControls.XPTaskBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents MoveOutButton As System.Windows.Forms.Button
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents XpReminderBox As SteepValley.Windows.Forms.ThemedControls.XPTaskBox
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents RichTextBoxEx1 As DordeTia.Components.FunctionalityClass.RichTextBoxEx
    Friend WithEvents LeaseRenewalButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AddFloorplan As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CommentCardButton As DevComponents.DotNetBar.ButtonItem

    ''' <summary>
    ''' These two Shared fields hold one value for the whole Startup type, not one per window. They
    ''' start as Nothing and False.
    ''' </summary>
    Private Shared _defaultInstance As Startup
    Private Shared _isCreatingInstance As Boolean
    ''' <summary>
    ''' This per-window flag starts as False on every new instance. Because it is Friend, any code
    ''' in the assembly can read or change it.
    ''' </summary>
    Friend IsSaved As Boolean = False
    ''' <summary>
    ''' Both path fields start as Nothing in each new window. Code that reads them has to allow for
    ''' that until they are assigned.
    ''' </summary>
    Private _selectedFilePath As String
    Private _dataFolder As String

    ''' <summary>
    ''' InitializeComponent is the only step here. Any setup added later that touches the control
    ''' fields belongs after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The container is released only when disposing is True, which is the explicit Dispose path.
    ''' On the finalizer path disposing is False, and managed objects are left alone because they
    ''' may already have been finalized.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base call runs on both paths and after the container is released. This lets the form
        ' release its own resources last, whichever way disposal was reached.
        MyBase.Dispose(disposing)
    End Sub

End Class
