Namespace Wizard.Framework

    ''' <summary>
    ''' Moves a DordeTiaWizard between its pages and keeps its buttons in step. At run time Next and
    ''' Back raise the wizard's events first and follow what the handlers set (AllowPageChange,
    ''' NewTabIndex); in the designer they only step through the pages and select the page shown.
    ''' </summary>
    Friend Class WizardStrategy

        Private _wizard As DordeTiaWizard
        Private _designMode As Boolean

        Private Sub New(ByVal designMode As Boolean, ByVal wizard As DordeTiaWizard)
            _designMode = designMode
            _wizard = wizard
        End Sub

        Public Shared Function CreateWizardStrategy(ByVal designMode As Boolean, ByVal wizard As DordeTiaWizard) As WizardStrategy
            Return New WizardStrategy(designMode, wizard)
        End Function

        Public Sub Loading()
            If _wizard.HasPages() Then _wizard.SelectFirstPage()
            SetButtonStates()
        End Sub

        ''' <summary>
        ''' Back is enabled off the first page. On the last page (or a page marked as the finish
        ''' page) Finish is enabled and Next is disabled, or, without a Finish button, Next shows
        ''' the finish text and finishes.
        ''' </summary>
        Public Sub SetButtonStates()
            If _wizard.WizardHasNoPages() Then
                _wizard.BackButtonEnabled = False
                _wizard.NextButtonEnabled = False
                _wizard.FinishButtonEnabled = False
                Exit Sub
            End If
            _wizard.BackButtonEnabled = Not _wizard.OnFirstPage()
            Dim last As Boolean = _wizard.OnLastPage()
            If _wizard.HasExplicitFinishButton() Then
                _wizard.NextButtonEnabled = Not last
                _wizard.FinishButtonEnabled = last
            Else
                _wizard.NextButtonEnabled = True
                _wizard.SetButtonText(_wizard.btnNext, IIf(last, _wizard.FinishButtonText, _wizard.ReadNextText()))
            End If
        End Sub

        Public Sub GoToPage(ByVal index As Integer)
            Dim from As Integer = _wizard.IndexOfCurrentPage()
            _wizard.SelectWizardPage(index)
            PageMoved(from, True)
        End Sub

        Public Sub GoToPage(ByVal page As WizardPage)
            Dim from As Integer = _wizard.IndexOfCurrentPage()
            _wizard.SelectWizardPage(page)
            PageMoved(from, True)
        End Sub

        Public Sub [Next](ByVal selection As System.ComponentModel.Design.ISelectionService)
            If _wizard.WizardHasNoPages() Then Exit Sub
            Dim from As Integer = _wizard.IndexOfCurrentPage()
            If _wizard.OnLastPage() Then
                ' Past the last page Next is the Finish button when there is no explicit one.
                If Not _designMode AndAlso Not _wizard.HasExplicitFinishButton() Then Finish()
                Exit Sub
            End If
            If _designMode Then
                _wizard.SelectNextPage()
            Else
                Dim allow As Boolean
                Dim target As Integer
                _wizard.CheckForUserChangesToEventParameters(_wizard.FireNextEvent(from), allow, target)
                If Not allow Then Exit Sub
                If target = from Then target = _wizard.IndexOfNextPage()
                _wizard.SelectWizardPage(target)
            End If
            PageMoved(from, True)
            SelectInDesigner(selection)
        End Sub

        Public Sub Back(ByVal selection As System.ComponentModel.Design.ISelectionService)
            If _wizard.WizardHasNoPages() OrElse _wizard.OnFirstPage() Then Exit Sub
            Dim from As Integer = _wizard.IndexOfCurrentPage()
            If _designMode Then
                _wizard.SelectPreviousPage()
            Else
                Dim allow As Boolean
                Dim target As Integer
                _wizard.CheckForUserChangesToEventParameters(_wizard.FireBackEvent(from), allow, target)
                If Not allow Then Exit Sub
                ' Without a handler's choice Back returns to the page Next came from.
                If target = from Then target = _wizard.ReadIndexOfPreviousPage()
                If target < 0 OrElse target >= from Then target = from - 1
                _wizard.SelectWizardPage(target)
            End If
            PageMoved(from, False)
            SelectInDesigner(selection)
        End Sub

        Public Sub Finish()
            If Not _designMode Then _wizard.FireFinishEvent()
        End Sub

        Public Sub Cancel()
            If Not _designMode Then _wizard.FireCancelEvent()
        End Sub

        Public Sub Help()
            If Not _designMode Then _wizard.FireHelpEvent()
        End Sub

        ''' <summary>
        ''' After a move forward the page now shown records where it came from, for Back.
        ''' </summary>
        Private Sub PageMoved(ByVal from As Integer, ByVal forward As Boolean)
            Dim now As Integer = _wizard.IndexOfCurrentPage()
            If now = from Then Exit Sub
            If forward Then _wizard.StoreIndexOfCurrentPage(from)
            If Not _designMode Then _wizard.FirePageChanged(now)
            SetButtonStates()
        End Sub

        Private Sub SelectInDesigner(ByVal selection As System.ComponentModel.Design.ISelectionService)
            If _designMode AndAlso selection IsNot Nothing Then
                selection.SetSelectedComponents(New Object() {_wizard.CurrentPage})
            End If
        End Sub

    End Class

End Namespace
