' A Windows Forms window that lays out unit-record controls on tab pages: masked edits, text
' boxes, combo boxes, date pickers, numeric spinners, list views, a list box and a data grid. The
' constructor builds the controls and then attaches the window as an MDI child of Startup.DefInst,
' showing that parent. The parent must be an MDI container for this to work. Dispose releases the
' component container before handing off to the base Form cleanup.
Partial Public Class Unit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dispose disposes this container only when disposing is True, and only if it is not Nothing.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses on these fields receive the control events, and
    ''' assigning a new object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Close_Button As System.Windows.Forms.Button
    Friend WithEvents Save_Button As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These labels and the text boxes below are Public, not Friend, so code outside this assembly
    ''' can reach them too.
    ''' </summary>
    Public WithEvents Label3_0 As System.Windows.Forms.Label
    Public WithEvents Label3_1 As System.Windows.Forms.Label
    Public WithEvents Label3_3 As System.Windows.Forms.Label
    Public WithEvents Label3_4 As System.Windows.Forms.Label
    Public WithEvents Label3_2 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3_12 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents Label3_5 As System.Windows.Forms.Label
    Public WithEvents Label3_6 As System.Windows.Forms.Label
    Public WithEvents Label3_7 As System.Windows.Forms.Label
    Public WithEvents Label3_8 As System.Windows.Forms.Label
    Public WithEvents Label3_9 As System.Windows.Forms.Label
    Public WithEvents Label3_10 As System.Windows.Forms.Label
    Friend WithEvents Deposit As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents Rent As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents SquareFoot As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents Bathrooms As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents Bedrooms As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents PetDeposit As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents Address As System.Windows.Forms.TextBox
    Public WithEvents UnitNumber As System.Windows.Forms.TextBox
    Public WithEvents Comments As System.Windows.Forms.TextBox
    Public WithEvents CarpetColor As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Floorplan As System.Windows.Forms.ComboBox
    Friend WithEvents Occupied As System.Windows.Forms.ComboBox
    Friend WithEvents ReadyMove As System.Windows.Forms.ComboBox
    Friend WithEvents vacateDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateCarpet As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PaneCaption2 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents UnitType As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PropertyCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents UnitState As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents FeeType As System.Windows.Forms.ComboBox
    Friend WithEvents FeeValue As System.Windows.Forms.NumericUpDown
    Friend WithEvents GracePeriod As System.Windows.Forms.NumericUpDown
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip

    ''' <summary>
    ''' Shared, so one value is held for the whole Unit type rather than one per window.
    ''' </summary>
    Private Shared _defaultInstance As Unit
    Private Shared _creatingInstance As Boolean
    Private _pageIndex As Integer
    Private _initialized As Boolean
    ''' <summary>
    ''' Friend, unlike the other instance fields, so other types in the same assembly can read and
    ''' set it directly.
    ''' </summary>
    Friend _lastUpdateTicks As Long
    Private _rowCount As Integer

    Sub New()
        ' The base Form constructor runs first, so the form exists before its controls are built
        ' on it.
        MyBase.New()
        ' Boolean already defaults to False; setting it before InitializeComponent means any code
        ' reading it while the controls are built sees the form as not yet initialized.
        _initialized = False
        InitializeComponent()
        ' Assigning MdiParent throws an ArgumentException unless the assigned form has
        ' IsMdiContainer set to True. It runs after InitializeComponent so the child is fully
        ' built when it is attached.
        MdiParent = Startup.DefInst
        ' Showing the parent gives the child a visible container; showing an already visible form
        ' changes nothing. The child itself is not shown here, so the caller still has to show it.
        Startup.DefInst.Show()
    End Sub

#Region " Windows Form MDI-Parent Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)

        ' disposing is True on an explicit Dispose call and False from the finalizer; only in the
        ' first case may other managed objects be disposed.
        If disposing Then
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        ' This always runs, whatever disposing is, so the base Form still releases its own
        ' controls and window handle.
        MyBase.Dispose(disposing)

    End Sub

#End Region

End Class
