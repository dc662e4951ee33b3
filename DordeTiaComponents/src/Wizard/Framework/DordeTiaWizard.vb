' Implements a wizard user control that shows one page at a time from a page collection, above a
' row of Back, Next, Finish, Cancel and Help buttons. The control holds the wizard's state
' (selected page index, finish-page flag, button texts and enabled flags) and exposes small Friend
' queries and commands. Each click or key press is forwarded to a WizardStrategy object. OnLoad
' picks that strategy by design mode, and it calls back into those members and into the Fire
' methods that raise the public events. OnLoad must run before any button, GoToPage or key
' handling, since all of them go through the strategy it creates.
Namespace Wizard.Framework

<System.Drawing.ToolboxBitmap(GetType(DordeTiaWizard), "DordeTiaWizard"), _
System.ComponentModel.DefaultProperty("Pages"), _
System.ComponentModel.DefaultEvent("Finish"), _
System.ComponentModel.Designer(GetType(WizardDesigner))> _
Partial Public Class DordeTiaWizard
    Inherits System.Windows.Forms.UserControl
    Implements System.Windows.Forms.IMessageFilter

#Region "Data Members"

    ''' <summary>
    ''' Filled in OnLoad through GetService; outside a designer host it stays Nothing, and the
    ''' button handlers pass it to the strategy as is.
    ''' </summary>
    Private _selectionService As System.ComponentModel.Design.ISelectionService = Nothing
    ''' <summary>
    ''' Created in OnLoad, so every member that calls through it depends on OnLoad having run first.
    ''' </summary>
    Friend _wizardStrategy As WizardStrategy = Nothing
    Private _pages As WizardPageCollection = Nothing
    ''' <summary>
    ''' Reference to the page that was flagged as the finish page through CurrentPageIsFinishPage;
    ''' it is Nothing when no page is flagged.
    ''' </summary>
    Private _lastPage As WizardPage = Nothing
    ''' <summary>
    ''' Zero-based index into _pages of the page currently in front; the Select methods are the only
    ''' code here that change it.
    ''' </summary>
    Private _selectedPage As Integer = 0
    ''' <summary>
    ''' Works together with _lastPage: a page counts as the finish page only while this flag is set
    ''' and that same page is current.
    ''' </summary>
    Private _pageSetAsFinishPage As Boolean = False
    Private _finishButton As Boolean = True
    Private _helpButton As Boolean = True
    ''' <summary>
    ''' Tracked separately from btnNext.Enabled so that NextButtonEnabled and the Enter-key handling
    ''' read a stored value; it is Friend so other classes in the assembly can read or set it
    ''' directly.
    ''' </summary>
    Friend _nextButtonEnabledState As Boolean = False
    Private _cancelButtonText As String = "&Cancel"
    Private _backButtonText As String = "< Back"
    Private _nextButtonText As String = "Next >"
    Private _finishButtonText As String = "&Finish"
    Private _helpButtonText As String = "&Help"
    ''' <summary>
    ''' Holds the Next text to restore after Next has been relabelled with the finish text; OnLoad
    ''' resets it to the configured Next text.
    ''' </summary>
    Private tempNextText As String = "Next >"
    Private _buttonLayoutKind As ButtonLayoutKind
    ''' <summary>
    ''' Off by default, so Enter and Escape do nothing until ProcessKeys is set.
    ''' </summary>
    Private _processKeys As Boolean = False

#End Region

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
        _pages = New WizardPageCollection

    End Sub

    ''' <summary>
    ''' The steps run in this order: the selection service and the Next enabled flag are prepared
    ''' before the strategy is created and runs Loading. The message filter is registered last. For
    ''' example, with one page Next starts disabled, and with three pages it starts enabled.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        Me.GetSelectionService()
        _nextButtonEnabledState = (_pages.Count > 1)
        _wizardStrategy = WizardStrategy.CreateWizardStrategy(Me.DesignMode, Me)
        _wizardStrategy.Loading()
        pnlButtons.SendToBack()
        ' Captures the Next text as configured at load time, so later finish-text relabelling can
        ' be undone with it.
        tempNextText = _nextButtonText
        Me.AllowKeyPressesToNavigateWizard()

        MyBase.OnLoad(e)

    End Sub

#Region "Functional Methods Sendable to Strategy Classes using message passing"

    Friend Sub SetButtonStates()
        _wizardStrategy.SetButtonStates()

    End Sub


    ''' <summary>
    ''' Despite the name, stores the given index as the PreviousPage of the page that is currently
    ''' selected, so Back can later return to it through ReadIndexOfPreviousPage.
    ''' </summary>
    Friend Sub StoreIndexOfCurrentPage(ByVal index As Integer)
        _pages(Me._selectedPage).PreviousPage = index

    End Sub

    ''' <summary>
    ''' Reads back the PreviousPage that StoreIndexOfCurrentPage recorded on the currently selected
    ''' page.
    ''' </summary>
    Friend Function ReadIndexOfPreviousPage() As Integer
        Return CType(IIf(TypeOf _pages.Item(Me._selectedPage) Is WizardPage, _
            _pages.Item(Me._selectedPage), Nothing), WizardPage).PreviousPage

    End Function

    Friend Function HasExplicitFinishButton() As Boolean
        Return Me._finishButton

    End Function

    Friend Function HasPages() As Boolean
        Return (_pages.Count > 0)

    End Function

    Friend Function IndexOfCurrentPage() As Integer
        Return Me._selectedPage

    End Function

    ''' <summary>
    ''' Not clamped: with three pages and index 2 selected it returns 3, which is not a valid page,
    ''' so callers must check OnLastPage first.
    ''' </summary>
    Friend Function IndexOfNextPage() As Integer
        Return Me._selectedPage + 1

    End Function

    Friend Function HasOnePage() As Boolean
        Return (Me._pages.Count = 1)

    End Function

    Friend Function MoreThanOnePageExists() As Boolean
        Return (Me._pages.Count > 1)

    End Function

    Friend Function OnFirstPage() As Boolean
        Return (Me._selectedPage = 0)

    End Function

    ''' <summary>
    ''' True either at the last index, or when the current page has been flagged as the finish page.
    ''' For example, with five pages and index 2 flagged through CurrentPageIsFinishPage, this
    ''' returns True on index 2 even though pages 3 and 4 exist.
    ''' </summary>
    Friend Function OnLastPage() As Boolean
        If Me._selectedPage = Me._pages.Count - 1 OrElse (IsNothing(_lastPage) = False AndAlso _lastPage Is CurrentPage AndAlso CurrentPageIsFinishPage = True) Then
            Return True

        End If
        Return False

    End Function

    ''' <summary>
    ''' With a single page, both OnFirstPage and OnLastPage are True, so this returns False.
    ''' </summary>
    Friend Function OnAMiddlePage() As Boolean
        If Me.OnFirstPage() OrElse Me.OnLastPage() Then
            Return False

        End If
        Return True

    End Function

    ''' <summary>
    ''' Returns the remembered Next text rather than btnNext.Text, which may currently show the
    ''' finish text.
    ''' </summary>
    Friend Function ReadNextText() As String
        Return tempNextText

    End Function


    'Internal methods called to actually change the selected pages in the wizard control

    Friend Sub SelectFirstPage()
        ' Assumes the collection holds at least one page, because index 0 is read without a count
        ' check.
        Me._selectedPage = 0
        Dim page As WizardPage = Me._pages.Item(Me._selectedPage)
        ' Pages are switched by z-order: the chosen page is brought in front of the others rather
        ' than the others being hidden.
        page.BringToFront()

    End Sub

    ''' <summary>
    ''' Indexes outside the pages are ignored and leave the selection unchanged.
    ''' </summary>
    Friend Sub SelectWizardPage(ByVal index As Integer)
        If index >= 0 AndAlso index < _pages.Count Then
            Me._selectedPage = index
            Dim page As WizardPage = Me._pages.Item(index)
            page.BringToFront()

        End If
    End Sub

    ''' <summary>
    ''' A page that is not in the collection is ignored, and the selection stays as it was.
    ''' </summary>
    Friend Sub SelectWizardPage(ByVal page As WizardPage)
        If Me._pages.Contains(page) Then
            _selectedPage = _pages.IndexOf(page)
            page.BringToFront()

        End If
    End Sub

    ''' <summary>
    ''' Does nothing on the first page, so the index never goes below zero.
    ''' </summary>
    Friend Sub SelectPreviousPage()
        If Me._selectedPage > 0 Then
            Me._selectedPage -= 1
            Dim page As WizardPage = Me._pages.Item(_selectedPage)
            page.BringToFront()
        End If

    End Sub

    ''' <summary>
    ''' Does nothing on the last index, so the index never passes Count - 1.
    ''' </summary>
    Friend Sub SelectNextPage()
        If Me._selectedPage < (Me._pages.Count - 1) Then
            Me._selectedPage += 1
            Dim page As WizardPage = Me._pages.Item(_selectedPage)
            page.BringToFront()

        End If
    End Sub

    Friend Sub SetButtonText(ByVal b As Button, ByVal Text As String)
        b.Text = Text

    End Sub

    ''' <summary>
    ''' Matches on the control's Name among the children of pnlButtons; every match is relabelled,
    ''' and an unknown name changes nothing.
    ''' </summary>
    Friend Sub SetButtonText(ByVal buttonName As String, ByVal Text As String)
        Dim c As Control
        For Each c In Me.pnlButtons.Controls
            If c.Name = buttonName Then
                c.Text = Text
            End If
        Next

    End Sub

    Friend Function WizardHasNoPages() As Boolean
        Return Me._pages.Count = 0

    End Function

    ''' <summary>
    ''' Used while designing to tell whether a click landed on one of the navigation buttons. It
    ''' finds the child under the point, and if that child is pnlButtons it looks up the control
    ''' under the current cursor position inside the panel.
    ''' </summary>
    Friend Function UserClickedAButtonAtDesignTime(ByVal point As Point) As Boolean

        Dim c As Control = Me.GetChildAtPoint(point)
        If c.Name = "pnlButtons" Then
            Return WizardButtonWasClicked(c.GetChildAtPoint(c.PointToClient(System.Windows.Forms.Cursor.Position)))

        End If
        Return False

    End Function

    ''' <summary>
    ''' Any ExtendedButton counts as a wizard button; any other control, or Nothing, gives False.
    ''' </summary>
    Friend Function WizardButtonWasClicked(ByVal b As System.Windows.Forms.Control) As Boolean
        If TypeOf b Is DordeTia.Components.FunctionalityClass.ExtendedButton Then
            Return True

        End If
        Return False

    End Function

    ''' <summary>
    ''' Returns True unconditionally, as do the other ...EventAssigned functions below, so callers
    ''' always go on to raise the event.
    ''' </summary>
    Friend Function PageChangedEventAssigned() As Boolean
        Return True

    End Function

    Friend Sub FirePageChanged(ByVal index As Integer)
        Dim be As New PageChangedEventArgs(index)
        RaiseEvent PageChanged(Me, be)

    End Sub

    Friend Function NextEventAssigned() As Boolean
        Return True

    End Function

    ''' <summary>
    ''' Returns the args after the handlers have run, so the caller can read AllowPageChange and
    ''' NewTabIndex as the handlers left them.
    ''' </summary>
    Friend Function FireNextEvent(ByVal CurrentTabIndex As Integer) As WizardEventArgs
        ' The header title comes from the page at the passed index, so the index must be valid for
        ' WizardPages.
        Dim be As New WizardEventArgs(CurrentTabIndex, Me.WizardPages(CurrentTabIndex).HeaderTitle)
        RaiseEvent [Next](Me, be)
        Return be

    End Function

    Friend Function BackEventAssigned() As Boolean
        Return True

    End Function

    Friend Function FireBackEvent(ByVal CurrentTabIndex As Integer) As WizardEventArgs
        Dim be As New WizardEventArgs(CurrentTabIndex, Me.WizardPages(CurrentTabIndex).HeaderTitle)
        RaiseEvent Back(Me, be)
        Return be

    End Function

    Friend Function FinishEventAssigned() As Boolean
        Return True

    End Function

    Friend Sub FireFinishEvent()
        RaiseEvent Finish(Me, System.EventArgs.Empty)

    End Sub

    Friend Function HelpEventAssigned() As Boolean
        Return True

    End Function

    Friend Sub FireHelpEvent()
        RaiseEvent Help(Me, System.EventArgs.Empty)

    End Sub

    Friend Function CancelEventAssigned() As Boolean
        Return True

    End Function

    Friend Sub FireCancelEvent()
        RaiseEvent Cancel(Me, System.EventArgs.Empty)

    End Sub

    ''' <summary>
    ''' Copies the handler-modified values back into the caller's variables through ByRef, so the
    ''' strategy can decide whether and where to move.
    ''' </summary>
    Friend Sub CheckForUserChangesToEventParameters(ByVal ev As WizardEventArgs, ByRef AllowPageToChange As Boolean, ByRef NewTabIndex As Integer)
        AllowPageToChange = ev.AllowPageChange
        NewTabIndex = ev.NewTabIndex

    End Sub

#End Region

#Region "Properties available at Design Time"

    ''' <summary>
    ''' Content serialization makes the designer write out the pages inside the collection rather
    ''' than replace the collection itself, which is why the property is ReadOnly.
    ''' </summary>
    <System.ComponentModel.Category("Pages"), _
    System.ComponentModel.Editor(GetType(WizardCollectionEditor), GetType(System.Drawing.Design.UITypeEditor)), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
    System.ComponentModel.Description("Allows you to add, edit, or delete the collection of pages within the wizard.")> _
    Public ReadOnly Property WizardPages() As WizardPageCollection
        Get
            Return _pages

        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property CurrentPage() As WizardPage
        Get
            ' Reads the page at _selectedPage, so it depends on the collection not being empty.
            Return Me._pages.Item(Me._selectedPage)

        End Get
    End Property

    <System.ComponentModel.Category("Behavior"), _
    System.ComponentModel.Description("Allows user to control the wizard through the Escape and Enter keys.")> _
    Public Property ProcessKeys() As Boolean
        Get
            Return _processKeys

        End Get
        Set(ByVal value As Boolean)
            _processKeys = value

        End Set
    End Property

    <System.ComponentModel.Category("Appearance"), _
    System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), _
    System.ComponentModel.Description("Alters the layout of the buttons within the navigation menu.")> _
    Public Property ButtonLayout() As ButtonLayoutKind
        Get
            Return _buttonLayoutKind

        End Get
        Set(ByVal Value As ButtonLayoutKind)
            ' SuspendLayout and ResumeLayout wrap each case so that all the button moves apply in
            ' one layout pass. The Finally makes sure ResumeLayout runs even if a step throws.
            _buttonLayoutKind = Value
            Select Case Value
                Case ButtonLayoutKind.Custom
                    pnlButtons.SuspendLayout()
                    Try
                        'Set Default Layout
                        SetButtonLocationsForDefaultLayout()
                        ' ShowHelpAndFinishButtons goes through the FinishButton and HelpButton
                        ' setters, so their visibility and position logic runs for the Custom
                        ' layout as well.
                        SetTabOrderForDefaultLayout()
                        ShowHelpAndFinishButtons()
                    Finally
                        'Resume
                        pnlButtons.ResumeLayout()

                    End Try

                Case ButtonLayoutKind.Wizard97

                    pnlButtons.SuspendLayout()
                    Try
                        'Set the layout to office style
                        SetButtonLocationsForOfficeLayout()
                        SetTabOrderForOfficeLayout()
                        ' FinishButton is set before HelpButton because the HelpButton setter's
                        ' Wizard97 branch places Next according to btnFinish.Visible, which this
                        ' line has just cleared.
                        FinishButton = False
                        HelpButton = True
                    Finally
                        'Resume
                        pnlButtons.ResumeLayout()

                    End Try
            End Select
        End Set
    End Property

    <System.ComponentModel.Category("Appearance"), _
    System.ComponentModel.Description("Indicates that an explicit finish button is displayed along the navigation menu.  Otherwise, the next button will become the finish button when the last page is encountered.")> _
    Public Property FinishButton() As Boolean
        Get
            Return Me._finishButton

        End Get
        Set(ByVal Value As Boolean)
            ' Any layout other than Custom is handled as the Wizard97 layout.
            _finishButton = Value
            If _buttonLayoutKind = ButtonLayoutKind.Custom Then
                ChangeDefaultLayout(_finishButton)
            Else
                ChangeOfficeLayout(_finishButton)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Appearance"), _
    System.ComponentModel.Description("Indicates that a help button is displayed along the naviation menu.")> _
    Public Property HelpButton() As Boolean
        Get
            Return Me._helpButton

        End Get
        Set(ByVal Value As Boolean)
            _helpButton = Value
            Select Case _buttonLayoutKind
                Case ButtonLayoutKind.Custom
                    Select Case _helpButton
                        Case True
                            btnHelp.Visible = True
                            ' In the Custom layout Help only changes visibility; the left-bottom
                            ' anchor keeps it pinned to the left edge when the control is resized.
                            btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Bottom), AnchorStyles)

                        Case False
                            btnHelp.Visible = False
                            btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Bottom), AnchorStyles)

                    End Select
                Case ButtonLayoutKind.Wizard97

                    Select Case _helpButton

                        Case True
                            btnHelp.Visible = True
                            ' Wizard97 places the buttons leftward from the right edge with a
                            ' 12-pixel margin and 5-pixel gaps. For example, with a 500-wide panel
                            ' and a 75-wide Help button, Help starts at 413 and Cancel at 413 - 75
                            ' - 5 = 333.
                            btnHelp.Left = pnlButtons.Width - btnHelp.Width - 12
                            btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
                            btnCancel.Left = (btnHelp.Left - btnCancel.Width) - 5
                            btnFinish.Left = btnCancel.Left - btnFinish.Width - 5

                            If btnFinish.Visible = True Then
                                btnNext.Left = (btnFinish.Left - btnFinish.Width) - 5
                            Else
                                btnNext.Left = btnFinish.Left

                            End If
                            btnBack.Left = btnNext.Left - btnNext.Width

                        Case False
                            btnHelp.Visible = False
                            btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
                            ' With Help hidden, Cancel takes the rightmost slot, and the remaining
                            ' buttons shift right by the same steps.
                            btnCancel.Left = pnlButtons.Width - btnCancel.Width - 12
                            btnFinish.Left = btnCancel.Left - btnFinish.Width - 5

                            If btnFinish.Visible = True Then
                                btnNext.Left = (btnFinish.Left - btnNext.Width) - 5
                            Else
                                btnNext.Left = btnFinish.Left

                            End If
                            btnBack.Left = btnNext.Left - btnBack.Width
                    End Select
            End Select

        End Set
    End Property

    <System.ComponentModel.Category("Buttons"), _
    System.ComponentModel.Localizable(True), _
    System.ComponentModel.Description("Customize the text of the help button.")> _
    Public Property HelpButtonText() As String
        Get
            ' The getter reads the button itself, and the setter keeps the field in step so the
            ' value is also available in _helpButtonText.
            Return Me.btnHelp.Text

        End Get
        Set(ByVal Value As String)
            _helpButtonText = Value
            btnHelp.Text = Value

        End Set
    End Property

    <System.ComponentModel.Category("Buttons"), _
    System.ComponentModel.Localizable(True), _
    System.ComponentModel.Description("Customize the text of the cancel button.")> _
    Public Property CancelButtonText() As String
        Get
            Return Me.btnCancel.Text

        End Get
        Set(ByVal Value As String)
            _cancelButtonText = Value
            btnCancel.Text = Value

        End Set
    End Property

    <System.ComponentModel.Category("Buttons"), _
    System.ComponentModel.Localizable(True), _
    System.ComponentModel.Description("Customize the text of the finish button.")> _
    Public Property FinishButtonText() As String
        Get
            Return Me.btnFinish.Text

        End Get
        Set(ByVal Value As String)
            _finishButtonText = Value
            btnFinish.Text = Value

        End Set
    End Property

    <System.ComponentModel.Category("Buttons"), _
    System.ComponentModel.Localizable(True), _
    System.ComponentModel.Description("Customize the text of the back button.")> _
    Public Property BackButtonText() As String
        Get
            Return Me.btnBack.Text

        End Get
        Set(ByVal Value As String)
            _backButtonText = Value
            btnBack.Text = Value

        End Set
    End Property

    <System.ComponentModel.Category("Buttons"), _
    System.ComponentModel.Localizable(True), _
    System.ComponentModel.Description("Customize the text of the next button.")> _
    Public Property NextButtonText() As String
        Get
            Return btnNext.Text

        End Get
        Set(ByVal Value As String)
            ' tempNextText receives the text being replaced; OnLoad later resets it to the current
            ' value.
            tempNextText = _nextButtonText
            _nextButtonText = Value
            btnNext.Text = Value

        End Set
    End Property

    <System.ComponentModel.Category("Behavior"), _
    System.ComponentModel.Localizable(True), _
    System.ComponentModel.Description("Indicates whether the back button control is enabled."), _
    System.ComponentModel.Browsable(False)> _
    Public Property BackButtonEnabled() As Boolean
        Get
            Return Me.btnBack.Enabled

        End Get
        Set(ByVal Value As Boolean)
            Me.btnBack.Enabled = Value
            Me.btnBack.Invalidate()

        End Set
    End Property

    <System.ComponentModel.Category("Behavior"), _
    System.ComponentModel.Localizable(True), _
    System.ComponentModel.Description("Indicates whether the next button control is enabled."), _
    System.ComponentModel.Browsable(False)> _
    Public Property NextButtonEnabled() As Boolean
        Get
            ' Returns the stored flag rather than btnNext.Enabled, so FinishButtonEnabled and
            ' CurrentPageIsFinishPage affect it only by going through this state.
            Return _nextButtonEnabledState

        End Get
        Set(ByVal Value As Boolean)
            _nextButtonEnabledState = Value
            Me.btnNext.Enabled = _nextButtonEnabledState
            btnNext.Invalidate()

        End Set
    End Property

    <System.ComponentModel.Category("Behavior"), _
    System.ComponentModel.Localizable(True), _
    System.ComponentModel.Description("Indicates whether the finish button control is enabled."), _
    System.ComponentModel.Browsable(False)> _
    Public Property FinishButtonEnabled() As Boolean
        Get
            ' Without an explicit Finish button, Next acts as the finish button, so this property
            ' reads and writes Next's enabled state instead.
            Select Case CBool(_finishButton)
                Case True
                    Return btnFinish.Enabled

                Case False
                    Return btnNext.Enabled

            End Select
        End Get
        Set(ByVal Value As Boolean)
            Select Case _finishButton
                Case True
                    btnFinish.Enabled = Value

                Case False
                    btnNext.Enabled = Value
                    ' Keeps the stored Next flag in step, so NextButtonEnabled and the Enter key
                    ' agree with the button.
                    _nextButtonEnabledState = Value

            End Select
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property CurrentPageIsFinishPage() As Boolean
        Get
            ' Compares by reference: after moving away from the flagged page this is False, and
            ' returning to it makes it True again.
            If _pageSetAsFinishPage = True AndAlso _lastPage Is CurrentPage Then
                Return True

            Else
                Return False

            End If
        End Get
        Set(ByVal Value As Boolean)
            If Value = True Then
                _pageSetAsFinishPage = True
                ' Remembers which page was flagged, so OnLastPage treats it as the end of the
                ' wizard.
                _lastPage = CurrentPage

                ' With an explicit Finish button, finishing is left to that button and Next is
                ' disabled; otherwise Next is relabelled with the finish text.
                If HasExplicitFinishButton() Then
                    NextButtonEnabled = False

                Else
                    btnNext.Text = _finishButtonText

                End If
            Else
                _pageSetAsFinishPage = False
                _lastPage = Nothing

                If HasExplicitFinishButton() Then
                    NextButtonEnabled = True

                Else
                    ' Restores the Next label that was remembered in tempNextText.
                    btnNext.Text = Me.tempNextText

                End If
            End If
        End Set
    End Property

#End Region

#Region "Public methods"
    ''' <summary>
    ''' Navigation goes through the strategy, so it is only available after OnLoad has created it.
    ''' </summary>
    Public Sub GoToPage(ByVal pageIndex As Integer)
        _wizardStrategy.GoToPage(pageIndex)

    End Sub

    Public Sub GoToPage(ByVal page As WizardPage)
        _wizardStrategy.GoToPage(page)

    End Sub

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Application.AddMessageFilter routes the thread's queued messages to PreFilterMessage before
    ''' they are dispatched, including keys aimed at other controls.
    ''' </summary>
    Private Sub AllowKeyPressesToNavigateWizard()
        ' Filters all messages of the type WM_KEYDOWN according to the IMessageFilter implemented.
        Application.AddMessageFilter(Me)

    End Sub

    Private Sub EnsureCurrentPageIsSelectedInThePropertyGrid()
        ' Selects the current page in the designer so that the property grid shows that page's
        ' properties.
        Dim selection As System.ComponentModel.Design.ISelectionService = CType(Me.GetService(GetType(System.ComponentModel.Design.ISelectionService)), System.ComponentModel.Design.ISelectionService)
        selection.SetSelectedComponents(New Object() {Me.CurrentPage}, System.ComponentModel.Design.SelectionTypes.MouseDown)

    End Sub


#Region "PropertySetMethods"

    Private Sub SetButtonLocationsForOfficeLayout()
        ' Office layout widths, traced with a 500-wide panel and 75-wide buttons: Help 413, Cancel
        ' 333, Finish 258, Next 178 when Finish is shown, Back 103. Finish and Back sit flush
        ' against their right neighbours with no gap.
        Me.btnHelp.Left = Me.pnlButtons.Width - Me.btnHelp.Width - 12
        Me.btnCancel.Left = (Me.btnHelp.Left - Me.btnCancel.Width) - 5
        Me.btnFinish.Left = Me.btnCancel.Left - Me.btnFinish.Width

        If CBool(_finishButton) = True Then
            Me.btnNext.Left = (Me.btnFinish.Left - Me.btnNext.Width) - 5

        Else
            ' With no explicit Finish button, Next moves into Finish's slot.
            Me.btnNext.Left = Me.btnFinish.Left

        End If

        Me.btnBack.Left = Me.btnNext.Left - Me.btnBack.Width

    End Sub

    Private Sub SetTabOrderForOfficeLayout()
        ' Tab order runs Back, Next, Finish, Cancel, Help, matching the left-to-right order of
        ' this layout.
        Me.btnHelp.TabIndex = 4
        Me.btnCancel.TabIndex = 3
        Me.btnBack.TabIndex = 0
        Me.btnNext.TabIndex = 1
        Me.btnFinish.TabIndex = 2

    End Sub

    Private Sub ChangeOfficeLayout(ByVal hasFinishButton As Boolean)
        Select Case hasFinishButton
            Case True
                Me.btnFinish.Visible = True
                If Me.btnHelp.Visible Then
                    Me.btnCancel.Left = Me.btnHelp.Left - Me.btnCancel.Width - 5

                Else
                    ' When Help is hidden, Cancel takes over Help's position at the right.
                    Me.btnCancel.Left = Me.btnHelp.Left

                End If

                Me.btnNext.Left = Me.btnFinish.Left - Me.btnFinish.Width - 5
                Me.btnBack.Left = Me.btnNext.Left - Me.btnNext.Width

                'Special case resulting in next text change to a finish style text. 
                If Me.IndexOfCurrentPage = _pages.Count - 1 Then
                    Me.btnNext.Text = _nextButtonText

                End If

            Case False
                Me.btnFinish.Visible = False
                If Me.btnHelp.Visible Then
                    Me.btnCancel.Left = Me.btnHelp.Left - Me.btnCancel.Width - 5

                Else
                    Me.btnCancel.Left = Me.btnHelp.Left

                End If

                Me.btnNext.Left = Me.btnFinish.Left
                Me.btnBack.Left = Me.btnNext.Left - Me.btnNext.Width

                'Special case resulting in next text change to a finish style text. 
                If Me.IndexOfCurrentPage = _pages.Count - 1 Then
                    Me.btnNext.Text = _finishButtonText

                End If
        End Select
    End Sub

    Private Sub SetButtonLocationsForDefaultLayout()
        ' Default layout, traced with a 500-wide panel and 75-wide buttons: Finish 413, Next 333,
        ' Back 253, Cancel 173, and Help fixed at the left edge at 12.
        Me.btnFinish.Left = Me.pnlButtons.Width - Me.btnFinish.Width - 12
        Me.btnNext.Left = Me.btnFinish.Left - Me.btnNext.Width - 5
        Me.btnBack.Left = Me.btnNext.Left - Me.btnBack.Width - 5
        Me.btnCancel.Left = Me.btnBack.Left - Me.btnCancel.Width - 5
        Me.btnHelp.Left = 12

    End Sub

    Private Sub SetTabOrderForDefaultLayout()
        ' Tab order runs Help, Cancel, Back, Next, Finish, following the left-to-right placement
        ' of the default layout.
        Me.btnHelp.TabIndex = 0
        Me.btnCancel.TabIndex = 1
        Me.btnBack.TabIndex = 2
        Me.btnNext.TabIndex = 3
        Me.btnFinish.TabIndex = 4

    End Sub

    Private Sub ChangeDefaultLayout(ByVal hasFinishButton As Boolean)
        Select Case hasFinishButton
            Case True
                Me.btnFinish.Visible = True
                Me.btnNext.Left = Me.btnFinish.Left - Me.btnFinish.Width - 5
                Me.btnBack.Left = Me.btnNext.Left - Me.btnNext.Width
                Me.btnCancel.Left = Me.btnBack.Left - Me.btnBack.Width - 5

                'Special case resulting in next text change to a finish style text. 
                If Me.IndexOfCurrentPage = Me._pages.Count - 1 Then
                    Me.btnNext.Text = _nextButtonText

                End If

            Case False
                Me.btnFinish.Visible = False
                ' Next moves into the slot of the hidden Finish button, and Back and Cancel follow
                ' to its left.
                Me.btnNext.Left = Me.btnFinish.Left
                Me.btnBack.Left = Me.btnNext.Left - Me.btnNext.Width
                Me.btnCancel.Left = Me.btnBack.Left - Me.btnBack.Width - 5

                'Special case resulting in next text change to a finish style text. 
                If Me.IndexOfCurrentPage = Me._pages.Count - 1 Then
                    Me.btnNext.Text = _finishButtonText
                End If

        End Select
    End Sub

    Private Sub ShowHelpAndFinishButtons()
        ' Uses the property setters rather than the fields so that the layout code tied to each
        ' property runs.
        Me.FinishButton = True
        Me.HelpButton = True

    End Sub

#End Region

#Region "Button Event Handlers"

    Friend Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Passes the designer selection service, which is Nothing at run time; the keyboard path
        ' in PreFilterMessage passes Nothing as well.
        _wizardStrategy.Next(Me._selectionService)

    End Sub

    Friend Sub btnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.Click
        _wizardStrategy.Back(Me._selectionService)

    End Sub

    Friend Sub btnFinish_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        _wizardStrategy.Finish()

    End Sub

    Friend Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        _wizardStrategy.Cancel()

    End Sub

    Friend Sub btnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        _wizardStrategy.Help()

    End Sub

#End Region

    Private Sub GetSelectionService()
        ' GetService returns Nothing when the control is not sited, which is the normal case
        ' outside a designer.
        Me._selectionService = CType(Me.GetService(GetType(System.ComponentModel.Design.ISelectionService)), System.ComponentModel.Design.ISelectionService)

    End Sub

#End Region

#Region "Events and Delegates"

    <System.ComponentModel.Category("WizardAction"), _
    System.ComponentModel.Description("Fires when the Cancel button is clicked.")> _
    Public Event Cancel As EventHandler

    Public Delegate Sub WizardEventHandler(ByVal sender As Object, ByVal e As WizardEventArgs)

    <System.ComponentModel.Category("WizardAction"), _
    System.ComponentModel.Description("Fires when the Next button is clicked.")> _
    Public Event [Next] As WizardEventHandler

    <System.ComponentModel.Category("WizardAction"), _
    System.ComponentModel.Description("Fires when the Back button is clicked.")> _
    Public Event Back As WizardEventHandler

    <System.ComponentModel.Category("WizardAction"), _
    System.ComponentModel.Description("Fires when the Finish button is clicked.")> _
    Public Event Finish As EventHandler

    <System.ComponentModel.Category("WizardAction"), _
    System.ComponentModel.Description("Fires when the Help button is clicked.")> _
    Public Event Help As EventHandler

    Public Delegate Sub PageChangedEventHandler(ByVal sender As Object, ByVal e As PageChangedEventArgs)

    <System.ComponentModel.Category("WizardAction"), _
    System.ComponentModel.Description("Fires when the page changes.")> _
    Public Event PageChanged As PageChangedEventHandler

#End Region

#Region "IMessageFilter Members"
    ''' <summary>
    ''' Standard Win32 message and virtual-key codes for a key press, the Enter key and the Escape
    ''' key.
    ''' </summary>
    Private Const WM_KEYDOWN As Integer = &H100
    Private Const VK_RETURN As Integer = &HD
    Private Const VK_ESCAPE As Integer = &H1B
    Public Function PreFilterMessage(ByRef msg As System.Windows.Forms.Message) As Boolean Implements System.Windows.Forms.IMessageFilter.PreFilterMessage
        Select Case msg.Msg
            Case WM_KEYDOWN

                ' Keys are handled only at run time and only when ProcessKeys is on.
                If Me.DesignMode = False AndAlso _processKeys Then
                    Select Case msg.WParam.ToInt32()
                        Case VK_ESCAPE
                            _wizardStrategy.Cancel()
                            Exit Select
                        Case VK_RETURN
                            ' Enter finishes on the last page (including a flagged finish page);
                            ' elsewhere it moves to the next page only when the stored Next flag
                            ' is enabled.
                            If Me.OnLastPage() Then
                                _wizardStrategy.Finish()

                            ElseIf Me.NextButtonEnabled Then
                                _wizardStrategy.Next(Nothing)

                            End If
                            Exit Select
                    End Select
                End If
        End Select
        ' Always returns False, so the key message still reaches the focused control after the
        ' wizard has acted on it.
        Return False

    End Function

#End Region

End Class

End Namespace
