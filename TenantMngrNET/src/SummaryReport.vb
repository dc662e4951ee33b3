Partial Public NotInheritable Class SummaryReport
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports Designer generated code"
    ''' <summary>
    ''' Sections are WithEvents, so assigning one of these fields detaches any Handles methods from
    ''' the old section and attaches them to the new one.
    ''' </summary>
    Friend WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    ''' <summary>
    ''' Looked up by the name "Detail" once the layout loads; the six detail text boxes below are
    ''' read through this field.
    ''' </summary>
    Friend WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    ''' <summary>
    ''' Resolved by name like the other sections, but no control field is bound from it, so the
    ''' footer's controls stay reachable only through the section.
    ''' </summary>
    Friend WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    ''' <summary>
    ''' Public, unlike the controls, so code outside the report can reach the XML source the report
    ''' binds to.
    ''' </summary>
    Public SummaryXmlSource As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
    ''' <summary>
    ''' Control fields stay Nothing until InitializeReport binds them by position; Label1 through
    ''' TextBox5 are the page header's seventeen controls, indices 0 to 16.
    ''' </summary>
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private Label3 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label5 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label6 As DataDynamics.ActiveReports.Label = Nothing
    Private Label7 As DataDynamics.ActiveReports.Label = Nothing
    Private Label8 As DataDynamics.ActiveReports.Label = Nothing
    Private Label9 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' Line1 sits at header index 12, with four more header controls after it, so the header must
    ''' hold at least seventeen controls.
    ''' </summary>
    Private Line1 As DataDynamics.ActiveReports.Line = Nothing
    Private Label10 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label11 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox5 As DataDynamics.ActiveReports.TextBox = Nothing
    ''' <summary>
    ''' TextBox6 to TextBox11 take Detail indices 0 to 5, so the Detail section needs at least six
    ''' controls in this order.
    ''' </summary>
    Private TextBox6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox9 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox10 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox11 As DataDynamics.ActiveReports.TextBox = Nothing

    ' Written from the field list: sections by name, then each section's controls in field order.
    Private Sub InitializeReport()
        ' The layout must be loaded from this named resource before anything below, since every
        ' section and control lookup reads it.
        Me.LoadLayout(Me.GetType(), "TenantMngr.NET.SummaryReport.rpx")
        ' A Nothing DataSource leaves SummaryXmlSource as Nothing; a source that is not an
        ' XMLDataSource throws InvalidCastException during construction.
        Me.SummaryXmlSource = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        ' Taken by name rather than position, so section order in the layout can change without
        ' breaking this.
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        ' Each index must match the control's position in the layout: moving a TextBox into a slot
        ' typed Label throws InvalidCastException, and swapping two labels binds each field to the
        ' other's control with no error.
        Me.Label1 = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label3 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
        Me.TextBox1 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Label4 = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.Label)
        Me.TextBox2 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.Label5 = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
        Me.TextBox3 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.Label6 = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Me.Label7 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
        Me.Label8 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
        Me.Label9 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
        Me.Line1 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.Line)
        Me.Label10 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Label)
        Me.TextBox4 = CType(Me.PageHeader.Controls(14), DataDynamics.ActiveReports.TextBox)
        Me.Label11 = CType(Me.PageHeader.Controls(15), DataDynamics.ActiveReports.Label)
        Me.TextBox5 = CType(Me.PageHeader.Controls(16), DataDynamics.ActiveReports.TextBox)
        ' Numbering restarts at 0 for the Detail section's own Controls collection.
        Me.TextBox6 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.TextBox7 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.TextBox8 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.TextBox9 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.TextBox10 = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.TextBox11 = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
    End Sub
#End Region

    ''' <summary>
    ''' No parameters are taken, so the data source comes only from what the base class or layout
    ''' sets.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' Every field here starts as Nothing and base construction finishes first, so nothing may
        ' read them before this call.
        InitializeReport()
    End Sub

End Class
