Namespace FunctionalityClass

    ''' <summary>
    ''' A RichTextBox with text replacement and page-by-page printing, written from its callers
    ''' (the program's PreviewFile and Startup).
    ''' </summary>
    Public Class RichTextBoxEx
        Inherits System.Windows.Forms.RichTextBox

        ''' <summary>
        ''' Replaces findText with replaceText: every match when replaceAll is True, else the first.
        ''' Returns the number of replacements.
        ''' </summary>
        Public Function FindAndReplace(ByVal findText As String, ByVal replaceText As String, ByVal replaceAll As Boolean, ByVal matchCase As Boolean, ByVal wholeWord As Boolean) As Integer
            If String.IsNullOrEmpty(findText) Then Return 0
            Dim options As RichTextBoxFinds = RichTextBoxFinds.None
            If matchCase Then options = options Or RichTextBoxFinds.MatchCase
            If wholeWord Then options = options Or RichTextBoxFinds.WholeWord
            If replaceText Is Nothing Then replaceText = ""
            Dim count As Integer = 0
            Dim start As Integer = 0
            Do While start <= Me.TextLength
                Dim found As Integer = Me.Find(findText, start, options)
                If found < 0 Then Exit Do
                Me.Select(found, findText.Length)
                Me.SelectedText = replaceText
                count += 1
                If Not replaceAll Then Exit Do
                start = found + replaceText.Length
            Loop
            Return count
        End Function

        ''' <summary>
        ''' Prints the text from charFrom up to charTo into the page's margin bounds and returns
        ''' the index of the first character that did not fit (charTo when all of it did).
        ''' The text is printed plain, in the control's font.
        ''' </summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Integer
            If charTo > Me.TextLength Then charTo = Me.TextLength
            If charFrom >= charTo Then Return charTo
            Dim part As String = Me.Text.Substring(charFrom, charTo - charFrom)
            Dim area As RectangleF = e.MarginBounds
            Dim fitted As Integer
            Dim lines As Integer
            Using fmt As New StringFormat(StringFormat.GenericTypographic)
                fmt.Trimming = StringTrimming.Word
                fmt.FormatFlags = fmt.FormatFlags Or StringFormatFlags.LineLimit
                e.Graphics.MeasureString(part, Me.Font, area.Size, fmt, fitted, lines)
                If fitted <= 0 Then fitted = part.Length
                e.Graphics.DrawString(part.Substring(0, fitted), Me.Font, Brushes.Black, area, fmt)
            End Using
            Return charFrom + fitted
        End Function

    End Class

End Namespace
