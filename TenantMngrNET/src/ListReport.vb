''' <summary>
''' Flat list layout from the embedded WorkOrderDtl.rpx resource. The PageHeader, Detail and
''' PageFooter section names must exist in it.
''' </summary>
Public NotInheritable Class ListReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Found by the section name "PageHeader"; CType throws if the section under that name is not a
    ''' page header, and the sixteen header controls are then read from it by indexes 0 to 15.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    ''' <summary>
    ''' Detail_Format is hooked only once InitializeComponent assigns this field from the loaded
    ''' layout.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' Holds the footer's five controls, bound in the order TextBox79, Label67, Label68, TextBox80
    ''' and Line4 at indexes 0 to 4.
    ''' </summary>
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' CType here throws if the layout's data source is not an XMLDataSource.
    ''' </summary>
    Public ReportDataSource As DataDynamics.ActiveReports.DataSources.XMLDataSource
    ''' <summary>
    ''' Each control is bound by its index within its section, so the layout must keep that order.
    ''' </summary>
    Private Label57 As DataDynamics.ActiveReports.Label
    Private Label58 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Declaration order is not binding order: TextBox65 is header index 3 while Label55 is index
    ''' 2, and likewise Label56 is index 14 while Line3 is index 15.
    ''' </summary>
    Private TextBox65 As DataDynamics.ActiveReports.TextBox
    Private Label55 As DataDynamics.ActiveReports.Label
    Private TextBox66 As DataDynamics.ActiveReports.TextBox
    Private Label59 As DataDynamics.ActiveReports.Label
    Private TextBox68 As DataDynamics.ActiveReports.TextBox
    Private Label60 As DataDynamics.ActiveReports.Label
    Private Label61 As DataDynamics.ActiveReports.Label
    Private Label62 As DataDynamics.ActiveReports.Label
    Private Label63 As DataDynamics.ActiveReports.Label
    Private Label64 As DataDynamics.ActiveReports.Label
    Private Label65 As DataDynamics.ActiveReports.Label
    Private Label66 As DataDynamics.ActiveReports.Label
    Private Line3 As DataDynamics.ActiveReports.Line
    Private Label56 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' TextBox70 through TextBox78 take Detail indexes 0 to 8 in declaration order, so adding or
    ''' removing a Detail control in the layout shifts every later one.
    ''' </summary>
    Private TextBox70 As DataDynamics.ActiveReports.TextBox
    Private TextBox71 As DataDynamics.ActiveReports.TextBox
    Private TextBox72 As DataDynamics.ActiveReports.TextBox
    Private TextBox73 As DataDynamics.ActiveReports.TextBox
    Private TextBox74 As DataDynamics.ActiveReports.TextBox
    Private TextBox75 As DataDynamics.ActiveReports.TextBox
    Private TextBox76 As DataDynamics.ActiveReports.TextBox
    Private TextBox77 As DataDynamics.ActiveReports.TextBox
    Private TextBox78 As DataDynamics.ActiveReports.TextBox
    Private TextBox79 As DataDynamics.ActiveReports.TextBox
    Private Label67 As DataDynamics.ActiveReports.Label
    Private Label68 As DataDynamics.ActiveReports.Label
    Private TextBox80 As DataDynamics.ActiveReports.TextBox
    Private Line4 As DataDynamics.ActiveReports.Line

    ''' <summary>
    ''' Calls InitializeComponent so the layout is loaded and every field is bound before the
    ''' constructor returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '
        ' 必须，以允许 VS.NET Windows 窗体设计器维护此节
        '
        InitializeComponent()
    End Sub

    Public Sub InitializeComponent()
        '
        ' 此调用是 VS.NET Windows 窗体设计器所必需的。
        '
        Me.LoadLayout(Me.GetType, "PrjEdit.ReportView.WorkOrderDtl.rpx")
        Me.ReportDataSource = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        Me.PageHeader = CType(Me.Sections.Item("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.Detail = CType(Me.Sections.Item("Detail"), DataDynamics.ActiveReports.Detail)
        Me.PageFooter = CType(Me.Sections.Item("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        Me.Label57 = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label58 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label55 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
        Me.TextBox65 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Label59 = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.Label)
        Me.TextBox66 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.Label60 = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
        Me.TextBox68 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.Label61 = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Me.Label62 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
        Me.Label63 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
        Me.Label64 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
        Me.Label65 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.Label)
        Me.Label66 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Label)
        Me.Label56 = CType(Me.PageHeader.Controls(14), DataDynamics.ActiveReports.Label)
        Me.Line3 = CType(Me.PageHeader.Controls(15), DataDynamics.ActiveReports.Line)
        Me.TextBox70 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.TextBox71 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.TextBox72 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.TextBox73 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.TextBox74 = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.TextBox75 = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.TextBox76 = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.TextBox77 = CType(Me.Detail.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.TextBox78 = CType(Me.Detail.Controls(8), DataDynamics.ActiveReports.TextBox)
        Me.TextBox79 = CType(Me.PageFooter.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Label67 = CType(Me.PageFooter.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label68 = CType(Me.PageFooter.Controls(2), DataDynamics.ActiveReports.Label)
        Me.TextBox80 = CType(Me.PageFooter.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Line4 = CType(Me.PageFooter.Controls(4), DataDynamics.ActiveReports.Line)
    End Sub

    ''' <summary>
    ''' Fires each time the Detail section is formatted for a record, before rendering, so
    ''' per-record changes to the Detail text boxes go here.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
    End Sub

End Class
