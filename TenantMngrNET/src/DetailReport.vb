Partial Public NotInheritable Class DetailReport
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports Designer generated code"
    ''' <summary>
    ''' Declared WithEvents: methods bound with Handles follow whichever section object is currently
    ''' assigned to the field, not the first one.
    ''' </summary>
    Friend WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    ''' <summary>
    ''' Filled by name from the loaded layout in InitializeReport, so the section must stay named
    ''' "Detail" in the layout file for the lookup to find it.
    ''' </summary>
    Friend WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    ''' <summary>
    ''' Bound the same way as PageHeader and Detail, by the section name "PageFooter", and the
    ''' footer controls below are read through this field.
    ''' </summary>
    Friend WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    ''' <summary>
    ''' Public so outside code can reach the XML data source; every control field stays Private to
    ''' the report.
    ''' </summary>
    Public DetailXmlSource As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
    ''' <summary>
    ''' Each control field stays Nothing until InitializeReport binds it by position within its
    ''' section; Label1 through Line1 are the page header's controls at indices 0 to 13, so the
    ''' header must hold at least fourteen controls.
    ''' </summary>
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private Label3 As DataDynamics.ActiveReports.Label = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' TextBox1 sits at header index 4, between Label4 and Label5, so header indices do not follow
    ''' the label and text box numbering.
    ''' </summary>
    Private TextBox1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label5 As DataDynamics.ActiveReports.Label = Nothing
    Private Label6 As DataDynamics.ActiveReports.Label = Nothing
    Private Label7 As DataDynamics.ActiveReports.Label = Nothing
    Private Label8 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label9 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label10 As DataDynamics.ActiveReports.Label = Nothing
    Private Line1 As DataDynamics.ActiveReports.Line = Nothing
    ''' <summary>
    ''' TextBox4 to TextBox11 take Detail indices 0 to 7, so the Detail section must hold at least
    ''' eight controls in this order.
    ''' </summary>
    Private TextBox4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox9 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox10 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox11 As DataDynamics.ActiveReports.TextBox = Nothing
    ''' <summary>
    ''' Label11, Label12, TextBox12 and Line2 are the page footer's controls at indices 0 to 3.
    ''' </summary>
    Private Label11 As DataDynamics.ActiveReports.Label = Nothing
    Private Label12 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox12 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line2 As DataDynamics.ActiveReports.Line = Nothing

    ' Written from the field list: sections by name, then each section's controls in field order.
    Private Sub InitializeReport()
        ' Every lookup below reads what this call loads, found through the report's own type, so
        ' it must run first and the resource name must match the layout exactly.
        Me.LoadLayout(Me.GetType(), "TenantMngr.NET.DetailReport.rpx")
        ' DataSource is read right after the layout loads with nothing set in between; CType of
        ' Nothing gives Nothing and leaves the field unset, while a source of any other type
        ' throws InvalidCastException here.
        Me.DetailXmlSource = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        ' Sections are looked up by name, so their order in the layout does not matter, unlike the
        ' controls bound below.
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        ' Controls are taken by index, so reordering them in the layout breaks binding: swapping
        ' header controls 3 and 4 puts a TextBox where Label4 expects a Label and throws
        ' InvalidCastException, while swapping two controls of one type binds the wrong one with
        ' no error.
        Me.Label1 = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label3 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
        Me.Label4 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.Label)
        Me.TextBox1 = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.Label5 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.Label)
        Me.Label6 = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
        Me.Label7 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.Label)
        Me.Label8 = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Me.TextBox2 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.TextBox)
        Me.Label9 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
        Me.TextBox3 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.TextBox)
        Me.Label10 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.Label)
        Me.Line1 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Line)
        ' Indices restart at 0 here because each section has its own Controls collection.
        Me.TextBox4 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.TextBox5 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.TextBox6 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.TextBox7 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.TextBox8 = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.TextBox9 = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.TextBox10 = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.TextBox11 = CType(Me.Detail.Controls(7), DataDynamics.ActiveReports.TextBox)
        ' Footer controls are read through the PageFooter field set above, so the section lookups
        ' must come before any control binding.
        Me.Label11 = CType(Me.PageFooter.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label12 = CType(Me.PageFooter.Controls(1), DataDynamics.ActiveReports.Label)
        Me.TextBox12 = CType(Me.PageFooter.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.Line2 = CType(Me.PageFooter.Controls(3), DataDynamics.ActiveReports.Line)
    End Sub
#End Region

    ''' <summary>
    ''' The only constructor; it takes no data source, so DetailXmlSource reflects only what base
    ''' construction and the loaded layout provide.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' Fields are declared Nothing; this call must follow MyBase.New and precede any code added
        ' here that reads a control or DetailXmlSource.
        InitializeReport()
    End Sub

End Class
