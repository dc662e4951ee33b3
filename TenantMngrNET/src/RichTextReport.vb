''' <summary>
''' An ActiveReports report that takes its data source, detail section and rich text box from the
''' layout it loads, and reloads that box from a file before each detail prints.
''' </summary>
Public NotInheritable Class RichTextReport
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports Designer generated code"
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Public ReportXmlSource As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
    Private RichTextBox1 As DataDynamics.ActiveReports.RichTextBox = Nothing

    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub

    Public Sub InitializeReport()
        Me.LoadLayout(Me.GetType(), "")
        ' Each cast here needs the loaded layout to supply an object of that kind, or it throws
        ' InvalidCastException.
        Me.ReportXmlSource = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        Me.Detail = CType(Me.Sections(""), DataDynamics.ActiveReports.Detail)
        ' Reads the Detail field, so it must run after the assignment above.
        Me.RichTextBox1 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.RichTextBox)
    End Sub
#End Region

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.BeforePrint
        RichTextBox1.LoadFile(Application.StartupPath & "")
    End Sub

End Class
