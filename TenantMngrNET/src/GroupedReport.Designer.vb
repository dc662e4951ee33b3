Partial Public NotInheritable Class GroupedReport
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports Designer generated code"
    Friend WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader = Nothing
    Friend WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter = Nothing
    Friend WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Public ReportXmlSource As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
    Private label As DataDynamics.ActiveReports.Label = Nothing
    Private address As DataDynamics.ActiveReports.Label = Nothing
    Private label8 As DataDynamics.ActiveReports.Label = Nothing
    Private PM As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox As DataDynamics.ActiveReports.TextBox = Nothing
    Private label11 As DataDynamics.ActiveReports.Label = Nothing
    Private UnitNo As DataDynamics.ActiveReports.Label = Nothing
    Private label14 As DataDynamics.ActiveReports.Label = Nothing
    Private RentAmount As DataDynamics.ActiveReports.Label = Nothing
    Private label17 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox19 As DataDynamics.ActiveReports.TextBox = Nothing
    Private label20 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox23 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line As DataDynamics.ActiveReports.Line = Nothing
    Private TenantName As DataDynamics.ActiveReports.TextBox = Nothing
    Private Industry As DataDynamics.ActiveReports.TextBox = Nothing
    Private SquareFeet As DataDynamics.ActiveReports.TextBox = Nothing
    Private City As DataDynamics.ActiveReports.TextBox = Nothing
    Private Home As DataDynamics.ActiveReports.TextBox = Nothing
    Private Email As DataDynamics.ActiveReports.TextBox = Nothing
    Private Business As DataDynamics.ActiveReports.TextBox = Nothing
    Private eNote As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox34 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line1 As DataDynamics.ActiveReports.Line = Nothing
    Private label43 As DataDynamics.ActiveReports.Label = Nothing
    Private txtNote As DataDynamics.ActiveReports.TextBox = Nothing
    Private label45 As DataDynamics.ActiveReports.Label = Nothing
    Private label46 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox40 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line2 As DataDynamics.ActiveReports.Line = Nothing

    ' Written from the field list: sections by name, then each section's controls in field order.
    Private Sub InitializeReport()
        Me.LoadLayout(Me.GetType(), "TenantMngr.NET.GroupedReport.rpx")
        Me.ReportXmlSource = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.GroupHeader1 = CType(Me.Sections("GroupHeader1"), DataDynamics.ActiveReports.GroupHeader)
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.GroupFooter1 = CType(Me.Sections("GroupFooter1"), DataDynamics.ActiveReports.GroupFooter)
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        Me.label = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Me.address = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        Me.label8 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
        Me.PM = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.Label)
        Me.TextBox = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.label11 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.Label)
        Me.UnitNo = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
        Me.label14 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.Label)
        Me.RentAmount = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Me.label17 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
        Me.TextBox19 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.TextBox)
        Me.label20 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
        Me.TextBox23 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.TextBox)
        Me.Line = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Line)
        Me.TenantName = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Industry = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.SquareFeet = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.City = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Home = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.Email = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.Business = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.eNote = CType(Me.Detail.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.TextBox34 = CType(Me.GroupFooter1.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Line1 = CType(Me.GroupFooter1.Controls(1), DataDynamics.ActiveReports.Line)
        Me.label43 = CType(Me.GroupFooter1.Controls(2), DataDynamics.ActiveReports.Label)
        Me.txtNote = CType(Me.GroupFooter1.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.label45 = CType(Me.PageFooter.Controls(0), DataDynamics.ActiveReports.Label)
        Me.label46 = CType(Me.PageFooter.Controls(1), DataDynamics.ActiveReports.Label)
        Me.TextBox40 = CType(Me.PageFooter.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.Line2 = CType(Me.PageFooter.Controls(3), DataDynamics.ActiveReports.Line)
    End Sub
#End Region

    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub

End Class
