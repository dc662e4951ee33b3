''' <summary>
''' Shows the program's reports; written from its callers. PurchaseOrderForm.copyAndExit and
''' EntryEditForm.ExportRecords build an HTML document (values escaped by NormalizeText) and pass
''' it with isHtml True; RunReportByName and Adjustments.InsRecord pass a report name with SQL or
''' nothing and isHtml False.
''' </summary>
Public NotInheritable Class ReportBuilder

    ''' <summary>Escapes a value put into the callers' HTML documents.</summary>
    Public Shared Function NormalizeText(ByVal text As String) As String
        Return System.Net.WebUtility.HtmlEncode(text)
    End Function

    ''' <summary>
    ''' Shows the report in a window of its own (not modal), under the wait cursor while it is laid
    ''' out. With isHtml True, content is an HTML document: its text is shown with rows and
    ''' paragraphs on lines of their own and cells apart by tabs, and a Print button prints it.
    ''' With isHtml False, reportName names a report layout, and the program ships none, so the
    ''' window says so. Every caller passes String.Empty as extra; it is not read.
    ''' </summary>
    Public Shared Sub RenderReportWithCursor(ByVal reportName As String, ByVal content As String, ByVal extra As String, ByVal isHtml As Boolean)
        Dim previousCursor As Cursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim viewer As New Form()
            viewer.Text = reportName
            viewer.Size = New Size(640, 480)
            Dim box As New DordeTia.Components.FunctionalityClass.RichTextBoxEx()
            box.Dock = DockStyle.Fill
            box.ReadOnly = True
            box.BackColor = Color.White
            If isHtml Then
                box.Text = HtmlToText(content)
            Else
                box.Text = "The report " & reportName & " can't be shown: its layout is not part of this program."
            End If

            Dim document As New System.Drawing.Printing.PrintDocument()
            Dim position As Integer
            AddHandler document.BeginPrint, Sub(sender As Object, e As System.Drawing.Printing.PrintEventArgs) position = 0
            AddHandler document.PrintPage,
                Sub(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
                    position = box.Print(position, box.TextLength, e)
                    e.HasMorePages = position < box.TextLength
                End Sub
            Dim printButton As New Button()
            printButton.Text = "Print"
            printButton.Dock = DockStyle.Top
            AddHandler printButton.Click,
                Sub(sender As Object, e As EventArgs)
                    Using dialog As New PrintDialog()
                        dialog.Document = document
                        If dialog.ShowDialog(viewer) = DialogResult.OK Then document.Print()
                    End Using
                End Sub

            viewer.Controls.Add(box)
            viewer.Controls.Add(printButton)
            viewer.Show()
        Finally
            Cursor.Current = previousCursor
        End Try
    End Sub

    ' Lays an HTML document out as text: line breaks, paragraphs, table rows and captions end
    ' lines, cells end with a tab, other tags go and entities are decoded.
    Private Shared Function HtmlToText(ByVal html As String) As String
        Dim options As System.Text.RegularExpressions.RegexOptions = System.Text.RegularExpressions.RegexOptions.IgnoreCase
        Dim text As String = System.Text.RegularExpressions.Regex.Replace(html, "<br\s*/?>|<p\b[^>]*>|</p>|</tr>|</caption>", vbLf, options)
        text = System.Text.RegularExpressions.Regex.Replace(text, "</td>", vbTab, options)
        text = System.Text.RegularExpressions.Regex.Replace(text, "<[^>]*>", String.Empty)
        Return System.Net.WebUtility.HtmlDecode(text)
    End Function

End Class
