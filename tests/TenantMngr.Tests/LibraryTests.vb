' Tests of the DordeTia.Components library: MaskEdit, ProgressPane, DordeTiaWizard, RichTextBoxEx.
Public Class LibraryTests

    ' Reaches MaskEdit's protected OnEnter/OnLeave, as focus moving in and out would.
    Private Class TestMaskEdit
        Inherits DordeTia.Components.FunctionalityClass.MaskEdit
        ''' <summary>
        ''' The text is set before OnEnter and OnLeave run in that order, as focus coming in and
        ''' going out would do it. The result is read after OnLeave.
        ''' </summary>
        Public Sub EnterAndLeave(ByVal typed As String)
            Text = typed
            OnEnter(EventArgs.Empty)
            OnLeave(EventArgs.Empty)
        End Sub
    End Class

    Private Shared Function Leave(ByVal type As TestMaskEdit.MaskedTypes, ByVal format As String, ByVal typed As String) As TestMaskEdit
        ' MaskType and MaskFormat are set before any text goes in, so entering and leaving use
        ' that mask.
        Dim m As New TestMaskEdit()
        m.MaskType = type
        m.MaskFormat = format
        m.EnterAndLeave(typed)
        Return m
    End Function

    <Fact>
    Public Sub MaskEditFormatsPhoneDateAndCurrencyOnLeave()
        Dim saved = System.Threading.Thread.CurrentThread.CurrentCulture
        ' Date and number formats depend on the thread's culture, so en-US is forced here. The
        ' Finally restores the saved culture so later tests on the thread don't inherit it.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")
        Try
            Assert.Equal("(555) 123-4567", Leave(TestMaskEdit.MaskedTypes.Telephone, "(000) 000-0000", "(555) 123-4567").Text)
            ' Eight bare digits under MM/dd/yyyy come out as 01/02/2024, and 1234.5 under the
            ' currency mask comes out as 1,234.50.
            Assert.Equal("01/02/2024", Leave(TestMaskEdit.MaskedTypes.MaskDt, "MM/dd/yyyy", "01022024").Text)
            Assert.Equal("1,234.50", Leave(TestMaskEdit.MaskedTypes.Currency, "###,###,##0.00", "1234.5").Text)
            ' With MaskType None the text stays 12.5 even though the format is 0.00.
            Assert.Equal("12.5", Leave(TestMaskEdit.MaskedTypes.None, "0.00", "12.5").Text)
        Finally
            System.Threading.Thread.CurrentThread.CurrentCulture = saved
        End Try
    End Sub

    <Fact>
    Public Sub MaskEditFlagsPhoneOfWrongLength()
        ' Six digits cannot fill a ten-digit phone mask, so the typed text is kept and ErrProv
        ' holds an error that mentions phone.
        Dim m = Leave(TestMaskEdit.MaskedTypes.Phone, "(000)000-0000", "555123")
        Assert.Equal("555123", m.Text)
        Assert.Contains("phone", m.ErrProv.GetError(m))
        ' 1.2.3 is not a number, so the Numeric mask keeps it and sets a non-empty error.
        Dim bad = Leave(TestMaskEdit.MaskedTypes.Numeric, "##,###.##", "1.2.3")
        Assert.Equal("1.2.3", bad.Text)
        Assert.NotEqual("", bad.ErrProv.GetError(bad))
    End Sub

    <Fact>
    Public Sub MaskEditTakesADecimalPointOnlyWhereTheMaskHasOne()
        For Each type In {TestMaskEdit.MaskedTypes.Numeric, TestMaskEdit.MaskedTypes.SSN}
            Dim m As New TestMaskEdit()
            m.MaskType = type
            Dim dot As New KeyPressEventArgs("."c)
            Raise(m, "OnKeyPress", dot)
            ' A '.' is marked Handled, and so refused, only for SSN; for Numeric it passes
            ' through.
            Assert.Equal(type = TestMaskEdit.MaskedTypes.SSN, dot.Handled)
        Next
    End Sub

    <Fact>
    Public Sub ProgressPaneClampsValue()
        Dim p As New DordeTia.Components.AppearanceClass.ProgressPane()
        ' Value is clamped into Minimum..Maximum: 80 becomes 50 and 3 becomes 10. When Minimum
        ' equals Maximum, 10 is the only value left.
        p.Minimum = 10
        p.Maximum = 50
        p.Value = 80
        Assert.Equal(50, p.Value)
        p.Value = 3
        Assert.Equal(10, p.Value)
        p.Maximum = 10
        p.Value = 10
        Assert.Equal(10, p.Value)
    End Sub

    Private Shared Function ShowWizard(ByVal form As Form) As DordeTia.Components.Wizard.Framework.DordeTiaWizard
        Dim w As New DordeTia.Components.Wizard.Framework.DordeTiaWizard()
        ' Each of the three pages goes into both Controls and WizardPages, and the wizard is put
        ' on a shown form before the tests click its buttons.
        For i = 0 To 2
            Dim page As New DordeTia.Components.Wizard.Framework.WizardPage()
            w.Controls.Add(page)
            w.WizardPages.Add(page)
        Next
        form.Controls.Add(w)
        form.Show()
        Return w
    End Function

    <Fact>
    Public Sub WizardStepsNextAndBackAndStopsAtTheEnds()
        Using f As New Form()
            Dim w = ShowWizard(f)
            Dim pages As New List(Of Integer)
            AddHandler w.PageChanged, Sub(s, e) pages.Add(e.PageIndex)
            Assert.Same(w.WizardPages(0), w.CurrentPage)
            Assert.False(w.BackButtonEnabled)
            ' The handler is called directly because PerformClick does nothing on a disabled
            ' button. The wizard must still refuse to go back from page 0, and it must raise no
            ' PageChanged, so the only recorded indexes are 1, 2 and then 1.
            w.btnBack_Click(Nothing, EventArgs.Empty)
            w.btnNext.PerformClick()
            w.btnNext.PerformClick()
            Assert.Same(w.WizardPages(2), w.CurrentPage)
            Assert.False(w.NextButtonEnabled)
            Assert.True(w.FinishButtonEnabled)
            ' The same applies here: Next on the last page leaves the wizard on page 2.
            w.btnNext_Click(Nothing, EventArgs.Empty)
            w.btnBack.PerformClick()
            Assert.Same(w.WizardPages(1), w.CurrentPage)
            Assert.Equal(New Integer() {1, 2, 1}, pages.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub WizardNextHandlerCanKeepThePage()
        Using f As New Form()
            Dim w = ShowWizard(f)
            ' A Next handler that sets AllowPageChange to False keeps the wizard on page 0.
            AddHandler w.Next, Sub(s, e) e.AllowPageChange = False
            w.btnNext.PerformClick()
            Assert.Same(w.WizardPages(0), w.CurrentPage)
        End Using
    End Sub

    <Fact>
    Public Sub RichTextBoxExReplacesEveryMatch()
        Dim r As New DordeTia.Components.FunctionalityClass.RichTextBoxEx()
        r.Text = "Dear [NAME], [name] owes rent."
        ' With these flags "[NAME]" also matches "[name]", and the brackets match as plain
        ' characters.
        r.FindAndReplace("[NAME]", "Ann", True, False, False)
        Assert.Equal("Dear Ann, Ann owes rent.", r.Text)
    End Sub

End Class
