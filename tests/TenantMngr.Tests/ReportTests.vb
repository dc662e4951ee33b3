''' <summary>
''' ReportBuilder (the escaping of values put into HTML, the window that shows a report), the
''' purchase order's HTML copy, and PreviewFile with a template.
''' </summary>
Public Class ReportTests

    <Fact>
    Public Sub NormalizeTextEscapesHtmlMarkup()
        ' The characters <, >, & and " become &lt;, &gt;, &amp; and &quot;, so the text can sit
        ' inside HTML and read back unchanged after decoding.
        Assert.Equal("&lt;b&gt;Smith &amp; Sons&lt;/b&gt; &quot;A&quot;", ReportBuilder.NormalizeText("<b>Smith & Sons</b> ""A"""))
    End Sub

    <Fact>
    Public Sub RenderReportWithCursorShowsTheHtmlDocument()
        Dim html As String = "<HTML><BODY><TABLE><TR><TD>Paint</TD><TD>12.50</TD></TR></TABLE>Item Total: 37.50<br>" &
            "<P>Vendor: " & ReportBuilder.NormalizeText("Smith & Sons") & "</P></BODY></HTML>"
        ' The content is passed as HTML, so the window is expected to show the rendered text, not
        ' the markup.
        Dim text As String = ShownText("ReportTests.Html", html, True)
        ' Adjacent table cells come out separated by a tab.
        Assert.Contains("Paint" & vbTab & "12.50", text)
        ' The <br> tag becomes a line feed.
        Assert.Contains("Item Total: 37.50" & vbLf, text)
        ' The escaped vendor name is decoded back to a plain "&".
        Assert.Contains("Vendor: Smith & Sons", text)
        ' No tag survives the rendering.
        Assert.DoesNotContain("<", text)
    End Sub

    <Fact>
    Public Sub RenderReportWithCursorSaysANamedReportHasNoLayout()
        ' When the content is not HTML, the window names the report and does not show the query
        ' text passed in.
        Dim text As String = ShownText("ReportTests.Named", "select * from data_property", False)
        Assert.Contains("ReportTests.Named", text)
        Assert.DoesNotContain("select", text)
    End Sub

    <Fact>
    Public Sub CopyAndExitShowsThePurchaseOrderDocument()
        Dim text As String = Nothing
        Ui(Sub()
               StartMain("insert into data_property (propertyid, placeno, year, active, address1, address2, city, state, zip, phone, fax) values (1, 'Oak Court', 2020, '1', '12 Oak St', '', 'Springfield', 'IL', '62701', '555-0100', '555-0101')",
                         "insert into data_company (companyName, address1, address2, city, state, zip, companyPhone, companyFax) values ('Acme Rentals', '1 Main St', '', 'Springfield', 'IL', '62701', '555-0200', '555-0201')",
                         "insert into data_vendor (vendorId, vendorName, active) values (7, 'Smith & Sons', '1')")
               ' The order form is filled the way a user would fill it: one line item, an 8% tax,
               ' and a property and a vendor picked from lists loaded from the seeded tables.
               Dim order As PurchaseOrderForm = PurchaseOrderForm.GetInstance()
               order.Tag = "0"
               order.Show()
               Dim row As New ListViewItem("P-100")
               row.SubItems.AddRange(New String() {"Paint", "12.50", "3", "37.50"})
               order.ListView1.Items.Add(row)
               order.SalesTaxText.Text = "8"
               order.PropertyCombo.SelectedIndex = 0
               order.VendorNameList.SelectedIndex = 1
               ' Button3 opens a report window titled "VendorAddForm". Its text is read, and then
               ' the form is closed.
               order.Button3.PerformClick()
               text = ViewerText("VendorAddForm")
               order.Close()
           End Sub)
        Assert.Contains("P-100" & vbTab & "Paint" & vbTab & "12.50" & vbTab & "3" & vbTab & "37.50", text)
        ' The tax line is 8% of the 37.50 item total, which is 3.00.
        Assert.Contains("Item Total: 37.50" & vbLf & "Sale tax: 3.00", text)
        ' Ship To takes the property's placeno, and Bill To takes the company name.
        Assert.Contains("Ship To: Oak Court", text)
        Assert.Contains("Bill To: Acme Rentals", text)
        ' The vendor name has an ampersand, so this also checks its escaping round trip.
        Assert.Contains("Vendor: Smith & Sons", text)
    End Sub

    <Fact>
    Public Sub PrintButtonPreviewsATemplateFromDocsThatPrintsAndCloses()
        Dim docs As String = IO.Path.Combine(Application.StartupPath, "Docs")
        IO.Directory.CreateDirectory(docs)
        ' The template file in Docs is named Lease.mdb but holds RTF. The form list entry "Lease"
        ' is the file name without its extension.
        IO.File.WriteAllText(IO.Path.Combine(docs, "Lease.mdb"), "{\rtf1\ansi Lease for unit 4B\par}")
        Ui(Sub()
               Dim main As Startup = StartMain()
               ' The property and tenant lists come from hidden SQL: one entry each, as LoadComboBoxes starts them.
               For Each combo As ComboBox In New ComboBox() {main.GetPropertyNameCombo(), main.GetPropertyIdCombo(), main.GetUnitNameCombo(), main.GetUnitIdCombo()}
                   combo.Items.Clear()
                   combo.SelectedIndex = combo.Items.Add("0")
               Next
               main.GetFormFileBox().Items.Add("Lease")
               main.GetFormFileBox().SelectedItem = "Lease"
               ' The ribbon tab is selected before its PrintForm button is clicked.
               main.RibbonTabItem2.RaiseClick()
               main.PrintForm.PerformClick()
               ' The preview opens on the shared DefInstance and shows the template's text.
               Dim preview As PreviewFile = PreviewFile.DefInstance
               Assert.True(preview.Visible)
               Assert.Contains("Lease for unit 4B", preview.PreviewBox.Text)
               ' No printer can be had here: the page handler is given a page drawn on a bitmap.
               Using page As New Bitmap(850, 1100), g As Graphics = Graphics.FromImage(page)
                   ' The margin bounds, 750 by 1000 at 50,50, sit inside the 850 by 1100 page. No
                   ' page settings are given.
                   Dim e As New System.Drawing.Printing.PrintPageEventArgs(g, New Rectangle(50, 50, 750, 1000), New Rectangle(0, 0, 850, 1100), Nothing)
                   Raise(preview, "PrintDocumentBox_PrintPage", preview.PrintDocumentBox, e)
                   ' After one page, the private print position has reached the end of the text,
                   ' so the short template fit on one page.
                   Assert.Equal(preview.PreviewBox.TextLength, GetType(PreviewFile).GetField("m_intPrintPosition", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(preview))
                   Assert.False(e.HasMorePages)
               End Using
               ' The toolbar item, looked up by StringResolver keys, closes and disposes the
               ' preview.
               preview.Toolbar.Bars(StringResolver.GetString(-780231805)).Items(StringResolver.GetString(-780231605)).RaiseClick()
               Assert.True(preview.IsDisposed)
           End Sub)
    End Sub

    ' Renders on the tests' UI thread and returns the text of the window that shows the report.
    Private Shared Function ShownText(ByVal name As String, ByVal content As String, ByVal isHtml As Boolean) As String
        ' The text is captured inside the UI-thread lambda and returned after it finishes.
        Dim text As String = Nothing
        Ui(Sub()
               ReportBuilder.RenderReportWithCursor(name, content, String.Empty, isHtml)
               text = ViewerText(name)
           End Sub)
        Return text
    End Function

    ' The text of the open report window of that name, which is then closed.
    Private Shared Function ViewerText(ByVal name As String) As String
        Dim viewer As Form = Nothing
        ' If several open forms share the title, the last one found is used.
        For Each form As Form In Application.OpenForms
            If form.Text = name Then viewer = form
        Next
        Dim text As String = Nothing
        ' Only the window's direct child controls are searched, and the last RichTextBox among
        ' them gives the text.
        For Each control As Control In viewer.Controls
            If TypeOf control Is RichTextBox Then text = control.Text
        Next
        ' The window is closed so a later lookup by the same title cannot find it.
        viewer.Close()
        Return text
    End Function

End Class
