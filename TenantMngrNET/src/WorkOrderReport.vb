''' <summary>
''' Layout comes from the embedded WorkOrder.rpx resource. The section and control fields below are
''' looked up by name or position in it, so the layout must keep those sections and control order.
''' </summary>
Public NotInheritable Class WorkOrderReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Each field is filled in InitializeComponent from the section of the same name, so the
    ''' layout's section names must match. GroupHeader1 is fetched, but no controls are taken from
    ''' it.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' Set from the layout's own data source. The cast throws if that source is not an
    ''' XMLDataSource, and the field stays Nothing if the layout has none.
    ''' </summary>
    Public ReportDataSource As DataDynamics.ActiveReports.DataSources.XMLDataSource
    ''' <summary>
    ''' Fields are bound by index within their section, so reordering controls in the layout rebinds
    ''' or breaks them.
    ''' </summary>
    Private Label1 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label4 through Line1 are PageHeader controls 1 to 15 in declaration order. Label4 is index 1
    ''' and Label3 is index 2, so the names do not give the positions.
    ''' </summary>
    Private Label4 As DataDynamics.ActiveReports.Label
    Private Label3 As DataDynamics.ActiveReports.Label
    Private Label5 As DataDynamics.ActiveReports.Label
    Private TextBox1 As DataDynamics.ActiveReports.TextBox
    Private Label6 As DataDynamics.ActiveReports.Label
    Private Label2 As DataDynamics.ActiveReports.Label
    Private Label7 As DataDynamics.ActiveReports.Label
    Private Label8 As DataDynamics.ActiveReports.Label
    Private Label9 As DataDynamics.ActiveReports.Label
    Private Label10 As DataDynamics.ActiveReports.Label
    Private Label11 As DataDynamics.ActiveReports.Label
    Private TextBox45 As DataDynamics.ActiveReports.TextBox
    Private Label45 As DataDynamics.ActiveReports.Label
    Private TextBox46 As DataDynamics.ActiveReports.TextBox
    Private Line1 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' TextBox28 through TextBox37_5 are Detail controls 0 to 8, in this order.
    ''' </summary>
    Private TextBox28 As DataDynamics.ActiveReports.TextBox
    Private TextBox36 As DataDynamics.ActiveReports.TextBox
    Private TextBox37 As DataDynamics.ActiveReports.TextBox
    Private TextBox9 As DataDynamics.ActiveReports.TextBox
    Private TextBox37_1 As DataDynamics.ActiveReports.TextBox
    Private TextBox37_2 As DataDynamics.ActiveReports.TextBox
    Private TextBox37_3 As DataDynamics.ActiveReports.TextBox
    Private TextBox37_4 As DataDynamics.ActiveReports.TextBox
    Private TextBox37_5 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox51, TextBox52, Label46 and Line2 are GroupFooter1 controls 0 to 3.
    ''' </summary>
    Private TextBox51 As DataDynamics.ActiveReports.TextBox
    Private TextBox52 As DataDynamics.ActiveReports.TextBox
    Private Label46 As DataDynamics.ActiveReports.Label
    Private Line2 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' TextBox33, Label50, Label54 and TextBox61 are PageFooter controls 0 to 3.
    ''' </summary>
    Private TextBox33 As DataDynamics.ActiveReports.TextBox
    Private Label50 As DataDynamics.ActiveReports.Label
    Private Label54 As DataDynamics.ActiveReports.Label
    Private TextBox61 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Every field is bound while the report is constructed. A control of a different type at an
    ''' expected index makes CType throw out of New.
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
        Me.LoadLayout(Me.GetType, "PrjEdit.ReportView.WorkOrder.rpx")
        Me.ReportDataSource = DirectCast(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        Me.PageHeader = DirectCast(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.GroupHeader1 = DirectCast(Me.Sections("GroupHeader1"), DataDynamics.ActiveReports.GroupHeader)
        Me.Detail = DirectCast(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.GroupFooter1 = DirectCast(Me.Sections("GroupFooter1"), DataDynamics.ActiveReports.GroupFooter)
        Me.PageFooter = DirectCast(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        Me.Label1 = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label4 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label3 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
        Me.Label5 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.Label)
        Me.TextBox1 = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.Label6 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
        Me.Label7 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.Label)
        Me.Label8 = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Me.Label9 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
        Me.Label10 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
        Me.Label11 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
        Me.TextBox45 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.TextBox)
        Me.Label45 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Label)
        Me.TextBox46 = CType(Me.PageHeader.Controls(14), DataDynamics.ActiveReports.TextBox)
        Me.Line1 = CType(Me.PageHeader.Controls(15), DataDynamics.ActiveReports.Line)
        Me.TextBox28 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.TextBox36 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.TextBox37 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.TextBox9 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.TextBox37_1 = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.TextBox37_2 = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.TextBox37_3 = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.TextBox37_4 = CType(Me.Detail.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.TextBox37_5 = CType(Me.Detail.Controls(8), DataDynamics.ActiveReports.TextBox)
        Me.TextBox51 = CType(Me.GroupFooter1.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.TextBox52 = CType(Me.GroupFooter1.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.Label46 = CType(Me.GroupFooter1.Controls(2), DataDynamics.ActiveReports.Label)
        Me.Line2 = CType(Me.GroupFooter1.Controls(3), DataDynamics.ActiveReports.Line)
        Me.TextBox33 = CType(Me.PageFooter.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Label50 = CType(Me.PageFooter.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label54 = CType(Me.PageFooter.Controls(2), DataDynamics.ActiveReports.Label)
        Me.TextBox61 = CType(Me.PageFooter.Controls(3), DataDynamics.ActiveReports.TextBox)
    End Sub

End Class
