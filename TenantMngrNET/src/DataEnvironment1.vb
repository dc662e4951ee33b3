' ApplyCharges' print button (Button1) calls My.Forms.DataEnvironment1.LoadReport(file, charge id,
' value), ReportPreview() and Close(); no file of the first commit defines it. It loaded a Crystal
' Reports (.rpt) file with the two values and previewed it: no such report engine (and no .rpt) can
' be had here, so this plain window, written from those calls only, previews which report file
' would run and with what values.
Public Class DataEnvironment1
    Inherits Form

    Private ReadOnly details As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill}

    Public Sub New()
        Controls.Add(details)
    End Sub

    Public Sub LoadReport(ByVal reportFile As String, ByVal recordId As String, ByVal selection As String)
        Text = IO.Path.GetFileName(reportFile.Replace("\", "/"))
        details.Text = reportFile & vbCrLf & recordId & vbCrLf & selection
    End Sub

    ''' <summary>Shown modally: the caller closes the window as soon as this returns.</summary>
    Public Sub ReportPreview()
        ShowDialog()
    End Sub

End Class
