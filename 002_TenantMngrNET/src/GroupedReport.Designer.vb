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
#End Region

    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub

End Class
