' Defines an ActiveReports report whose sections, controls and XML data source come from a layout
' resource rather than from designer code. The constructor loads that layout, and
' InitializeReportControls then fetches each section by name and each control by its position,
' keeping typed references in the private fields. The public ReportData field exposes the layout's
' XML data source so callers can set it up before the report runs. Order matters: every lookup
' relies on LoadLayout having already filled Sections and DataSource.
Imports DevComponents.DotNetBar
Imports System.Data.SqlClient
Imports DevComponents.Editors
Imports DordeTia.SQLServer
Imports DordeTia.SQLServer.DataProvider
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Export.Pdf
Imports System.Security.Cryptography
Imports System.Security.AccessControl


Public NotInheritable Class XmlListingReport
    Inherits ActiveReport

    ''' <summary>
    ''' Runs the base ActiveReport constructor first so the report object exists before its layout
    ''' is loaded and its controls are bound.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeReportControls()
    End Sub

    ''' <summary>
    ''' The section fields are WithEvents so section events can be handled with Handles clauses;
    ''' they stay Nothing until InitializeReportControls assigns them.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    ''' <summary>
    ''' Public so callers can reach the layout's XML data source; it is Nothing until the layout is
    ''' loaded, and stays Nothing if the layout defines no data source.
    ''' </summary>
    Public ReportData As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
    ''' <summary>
    ''' Each control field is bound by position in InitializeReportControls, so which layout control
    ''' it holds depends only on that index order, not on its name.
    ''' </summary>
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private Label3 As DataDynamics.ActiveReports.Label = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line1 As DataDynamics.ActiveReports.Line = Nothing
    Private Label5 As DataDynamics.ActiveReports.Label = Nothing
    Private Label6 As DataDynamics.ActiveReports.Label = Nothing
    Private Label7 As DataDynamics.ActiveReports.Label = Nothing
    Private Label8 As DataDynamics.ActiveReports.Label = Nothing
    Private Label9 As DataDynamics.ActiveReports.Label = Nothing
    Private Label10 As DataDynamics.ActiveReports.Label = Nothing
    Private Label11 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label12 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox9 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox10 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox11 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox12 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox13 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label13 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox14 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line2 As DataDynamics.ActiveReports.Line = Nothing
    Private Label14 As DataDynamics.ActiveReports.Label = Nothing

    ''' <summary>
    ''' Loads the layout from a manifest resource located through this type's assembly, then casts
    ''' the data source, sections and controls into the typed fields.
    ''' </summary>
    Public Sub InitializeReportControls()
        ' The resource name must match the embedded layout exactly, spaces included; Me.GetType
        ' tells LoadLayout which assembly to search.
        Me.LoadLayout(Me.GetType, "WorkTools.PPS WY XMLLX.rpx")

        ' CType throws InvalidCastException if the layout's data source is some other kind of data
        ' source.
        ReportData = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)

        ' Sections are looked up by name, so renaming a section in the layout breaks these lines.
        Me.PageHeader = CType(Me.Sections.Item("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.Detail = CType(Me.Sections.Item("Detail"), DataDynamics.ActiveReports.Detail)
        Me.PageFooter = CType(Me.Sections.Item("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        ' The page header must hold these 16 controls in this exact order, indexes 0 to 15.
        ' Inserting, deleting or reordering a control in the layout shifts every later index: a
        ' type mismatch throws InvalidCastException, while a matching type silently binds the
        ' wrong control.
        Me.Label1 = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label3 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
        Me.Label4 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.Label)
        Me.TextBox1 = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.Line1 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.Line)
        Me.Label5 = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
        Me.Label6 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.Label)
        Me.Label7 = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Me.Label8 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
        Me.Label9 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
        Me.Label10 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
        Me.Label11 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.Label)
        Me.TextBox2 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.TextBox)
        Me.Label12 = CType(Me.PageHeader.Controls(14), DataDynamics.ActiveReports.Label)
        Me.TextBox3 = CType(Me.PageHeader.Controls(15), DataDynamics.ActiveReports.TextBox)
        ' Detail controls 0 to 8 are all textboxes, so a reorder here would not throw and would
        ' only bind the wrong fields.
        Me.TextBox4 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.TextBox5 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.TextBox6 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.TextBox7 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.TextBox8 = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.TextBox9 = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.TextBox10 = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.TextBox11 = CType(Me.Detail.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.TextBox12 = CType(Me.Detail.Controls(8), DataDynamics.ActiveReports.TextBox)
        ' The page footer holds five controls, indexes 0 to 4, mixing textboxes, labels and a
        ' line, so a shifted index here can fail a cast.
        Me.TextBox13 = CType(Me.PageFooter.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Label13 = CType(Me.PageFooter.Controls(1), DataDynamics.ActiveReports.Label)
        Me.TextBox14 = CType(Me.PageFooter.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.Line2 = CType(Me.PageFooter.Controls(3), DataDynamics.ActiveReports.Line)
        Me.Label14 = CType(Me.PageFooter.Controls(4), DataDynamics.ActiveReports.Label)
    End Sub

End Class
