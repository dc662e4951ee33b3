Imports System.Data.DataTable
Imports System.Data.OleDb
Imports System.Math
Imports DordeTia.Components.FunctionalityClass
Imports DordeTia.Components.AppearanceClass
Partial Public Class EditOccup
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Public WithEvents fields can be replaced from outside this assembly. Assigning a new control
    ''' moves any Handles-clause handlers from the old control to the new one.
    ''' </summary>
    Public WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents DriverLic As System.Windows.Forms.TextBox
    Public WithEvents Auto1 As System.Windows.Forms.TextBox
    Public WithEvents Auto2 As System.Windows.Forms.TextBox
    Public WithEvents License1 As System.Windows.Forms.TextBox
    Public WithEvents License2 As System.Windows.Forms.TextBox
    Public WithEvents Notes As System.Windows.Forms.TextBox
    Public WithEvents Label1_28 As System.Windows.Forms.Label
    Public WithEvents Label1_16 As System.Windows.Forms.Label
    Public WithEvents Label3_4 As System.Windows.Forms.Label
    Public WithEvents Label3_3 As System.Windows.Forms.Label
    Public WithEvents Label1_24 As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem3 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem4 As DevComponents.DotNetBar.TabItem
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents EmpState As System.Windows.Forms.ComboBox
    Friend WithEvents SSN As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label1_32 As System.Windows.Forms.Label
    Friend WithEvents HomePhone As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents EmpCompany As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents EmpZip As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents EmpCity As System.Windows.Forms.TextBox
    Public WithEvents EmpAddr1 As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CellPhone As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents EmpWorkPhone As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents LastName As System.Windows.Forms.TextBox
    Public WithEvents FirstName As System.Windows.Forms.TextBox
    Public WithEvents Label1_14 As System.Windows.Forms.Label
    Friend WithEvents AltState As System.Windows.Forms.ComboBox
    Friend WithEvents Employ As System.Windows.Forms.ComboBox
    Friend WithEvents ReasonMove As System.Windows.Forms.ComboBox
    Friend WithEvents MovedFrom As System.Windows.Forms.ComboBox
    Friend WithEvents MediaSource As System.Windows.Forms.ComboBox
    Friend WithEvents Income As System.Windows.Forms.ComboBox
    Friend WithEvents Age As System.Windows.Forms.ComboBox
    Friend WithEvents TenantType As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PaneCaption2 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PropertyBox As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents MoveIn As System.Windows.Forms.DateTimePicker
    Friend WithEvents MoveOut As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LeaseEnds As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LeaseBegins As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LeaseTerm As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents LeaseSigned As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents LeaseAgent As System.Windows.Forms.TextBox
    Friend WithEvents SecurityCode As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PasswordChar As System.Windows.Forms.CheckBox
    Friend WithEvents UnitBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Shared fields hold one value for the whole application, not one per EditOccup instance.
    ''' </summary>
    Private Shared _defInstance As EditOccup
    Private Shared _creatingInstance As Boolean
    ''' <summary>
    ''' An unassigned RecordId reads as 0, because Integer fields default to zero rather than
    ''' Nothing.
    ''' </summary>
    Friend RecordId As Integer
    Private _isBusy As Boolean = False
    Friend PendingSecondaryId As Integer = 0
    Friend PendingPrimaryId As Integer = 0
    Private _hasChanges As Boolean = False
    ''' <summary>
    ''' This array is Nothing until it is assigned, so check it before reading its Length or its
    ''' elements.
    ''' </summary>
    Friend _occupants() As String
    ''' <summary>
    ''' All six amounts start at zero as Decimal, so currency sums built from them carry no binary
    ''' floating-point rounding error.
    ''' </summary>
    Friend _rentAmount As Decimal = 0D
    Friend _depositAmount As Decimal = 0D
    Friend _feeAmount As Decimal = 0D
    Friend _balanceDue As Decimal = 0D
    Friend _prepaidAmount As Decimal = 0D
    Friend _lateFee As Decimal = 0D
    Friend DialogAccepted As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Startup.DefInst must be an MDI container, or assigning it as MdiParent throws
        ' ArgumentException. This runs after InitializeComponent, so the form joins the parent
        ' with all its controls already built.
        Me.MdiParent = Startup.DefInst
        ' A child form is only seen inside its parent, so the parent is shown too. Calling Show on
        ' a parent that is already visible has no further effect.
        Startup.DefInst.Show()
    End Sub

    ''' <summary>
    ''' Managed objects are released only when disposing is True. On the finalizer path the
    ''' container is left alone, but the base call always runs so the window handle is still freed.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' _components stays Nothing when no designer components were added to it, so the check
        ' avoids a NullReferenceException.
        If disposing AndAlso Not _components Is Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
