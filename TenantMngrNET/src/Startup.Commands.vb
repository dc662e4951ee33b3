' Handles the Startup form's ribbon buttons, menu items and tray icon. Each handler wraps its work
' in Try/Catch and sends any exception to ErrorLogger.LogException, so no error leaves the event.
' Most handlers pass a key from StringResolver.GetString to LicenseChecker.CheckHostAccess and
' show their form only when that call returns True; a few show forms with no check. Report buttons
' share one handler, which reads a property of the clicked item by name and passes its text to
' RunReportByName to pick a report for ReportBuilder. LoadComboBoxes fills the property combos
' from a query whose rows arrive through the shared AppState.PrimaryReader.
Imports DordeTia.Components

Partial Public Class Startup
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    ''' <summary>
    ''' Shows the shared Floorplan.DefInstance only when the host-access check returns True; on
    ''' False this handler itself shows nothing and raises no message.
    ''' </summary>
    Private Sub OpenFloorplan(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrigintaFourButton.Click
        'CATEGORY: Property Menu
        Try
            If LicenseChecker.CheckHostAccess(StringResolver.GetString(-780207443), True) Then
                Floorplan.DefInstance.Show()
            End If

        Catch ex As Exception
            ' Every handler logs with True as the second argument and does not rethrow, so a
            ' failure while opening a form ends only that handler.
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Me.Close goes through the normal form-closing path, so any closing events on this form still
    ''' run before it shuts.
    ''' </summary>
    Private Sub ExitApplication(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem15.Click
        'CATEGORY: File Menu
        Try
            Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenPrimaryForm(ByVal sender As Object, ByVal e As System.EventArgs)
        'CATEGORY: File Menu
        'open Form to select value choices for system procedures activation and other operational variables
        Try
            ' Gated the same way as the menu handlers. ChoicesForm is reached through the VB
            ' My.Forms default instance, which is created on first access and again after it has
            ' been disposed.
            If LicenseChecker.CheckHostAccess(StringResolver.GetString(-780207431), True) Then
                My.Forms.ChoicesForm.Show()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenSecondaryForm(ByVal sender As Object, ByVal e As System.EventArgs)
        'CATEGORY: File Menu
        'open Form to set up operating procedures
        Try
            ' Unlike most of its neighbours, this shows SetupProceduresForm with no host-access
            ' check.
            My.Forms.SetupProceduresForm.Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ProcessMenuCommand(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        'CATEGORY: Tables that set options, category codes and related variables
        Try
            ' The branch is chosen by comparing sender.ToString() with resolved strings, so it
            ' depends on whatever text the clicked item's ToString returns; text that matches no
            ' case does nothing.
            Select Case sender.ToString()
                Case StringResolver.GetString(-780216699)
                    ' Return leaves the handler as soon as access is refused, before anything that
                    ' follows the check in that case.
                    If Not LicenseChecker.CheckHostAccess(StringResolver.GetString(-780212953), True) Then
                        Return
                    End If
                Case StringResolver.GetString(-780216682)
                    If Not LicenseChecker.CheckHostAccess(StringResolver.GetString(-780212937), True) Then
                        Return
                    End If
                    ' EditOccup's shared instance is shown only after its own check in this case
                    ' has passed.
                    EditOccup.DefInstance.Show()
                Case StringResolver.GetString(-780216680)
                    If Not LicenseChecker.CheckHostAccess(StringResolver.GetString(-780207420), True) Then
                        Return
                    End If
                Case StringResolver.GetString(-780216664)
                    If Not LicenseChecker.CheckHostAccess(StringResolver.GetString(-780207497), True) Then
                        Return
                    End If
            End Select
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenLedgerForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecondaryButton.Click
        Try
            If LicenseChecker.CheckHostAccess(StringResolver.GetString(-780207571), True) Then
                ' PaymentForm is reached through GetInstance() where the other forms use a
                ' DefInstance member.
                PaymentForm.GetInstance().Show()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenAdjustments(ByVal sender As Object, ByVal e As System.EventArgs) Handles TertiaryButton.Click
        'CATEGORY: Lease Menu
        'Adjustments form.
        Try
            ' Opens the shared Adjustments instance behind its own key. The two handlers that
            ' follow, for ApplyCharges and MonthlyCredit, use the same pattern with their own
            ' keys.
            If LicenseChecker.CheckHostAccess(StringResolver.GetString(-780207613), True) Then
                Adjustments.DefInstance.Show()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenApplyCharges(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuinaryButton.Click
        'CATEGORY: Lease Menu
        'Apply charges form
        Try
            If LicenseChecker.CheckHostAccess(StringResolver.GetString(-780216647), True) Then
                ApplyCharges.DefInstance.Show()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenMonthlyCredit(ByVal sender As Object, ByVal e As System.EventArgs) Handles SenaryButton.Click
        'CATEGORY: Lease Menu
        'Monthly credits form
        Try
            If LicenseChecker.CheckHostAccess(StringResolver.GetString(-780207599), True) Then
                MonthlyCredit.DefInstance.Show()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ShowSplash(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        'CATEGORY: Help/About
        'About Information
        Try
            ' _keepOpen is set False on the shared Splash instance before ShowDialog, so the
            ' dialog opens with that flag cleared even if an earlier show set it; ShowDialog
            ' blocks this handler until the splash closes.
            Splash.DefInst._keepOpen = False
            Splash.DefInst.ShowDialog()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenViewPayment(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuaternaryButton.Click
        'View Check
        Try
            ' Shows the shared ViewPayment instance behind its own key.
            If LicenseChecker.CheckHostAccess(StringResolver.GetString(-780216748), True) Then
                ViewPayment.DefInstance.Show()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub RunIfSaved(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' IsSaved works as a one-shot gate. When it is False, only the resolved message is
            ' shown. When it is True, it is reset to False before RunStartupChecks, so a second
            ' call without a new save shows the message instead of running the checks again.
            If Not DefInst.IsSaved Then
                MsgBox(StringResolver.GetString(-780214325))
            Else
                DefInst.IsSaved = False
                RunStartupChecks()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenSecurity(ByVal sender As Object, ByVal e As System.EventArgs) Handles NonaryButton.Click
        'CATEGORY: DB Setup
        'form to define secured users and their security permissions
        Try
            ' Opens the shared Security instance behind its own key.
            If LicenseChecker.CheckHostAccess(StringResolver.GetString(-780209598), True) Then
                Security.DefInstance.Show()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub NoOpClick(ByVal sender As Object, ByVal e As System.EventArgs)
        'CATEGORY: Actions
        Try
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenReportForm(ByVal sender As Object, ByVal e As System.EventArgs)
        'CATEGORY: checkbook menu
        'runs a form: the first of a series of related forms to manage bank account settings
        Try
            If LicenseChecker.CheckHostAccess(StringResolver.GetString(-780207145), True) Then
                ' Uses the My.Forms default instance of BankAccountsForm, gated like the other
                ' menu handlers.
                My.Forms.BankAccountsForm.Show()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub RunSetupWizard(ByVal sender As Object, ByVal e As System.EventArgs)
        'CATEGORY: FILE MENU
        'Setup Wizard:  runs wizard to initialize new system settings
        Try
            ' Passes the same resolved key as OpenSecurity, so both go through the same access
            ' check; ShowDialog makes the wizard modal.
            If LicenseChecker.CheckHostAccess(StringResolver.GetString(-780209598), True) Then
                Setup_Wizard.DefInst.ShowDialog()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ToggleSettingOption(ByVal sender As Object, ByVal e As System.EventArgs) Handles OctonaryButton.Click
        'CATEGORY: Reports
        Try
            ' The checked state is flipped by hand before it is read, so IsEnabled and the stored
            ' value always get the new state. For example, an unchecked button becomes checked and
            ' IsEnabled becomes True.
            OctonaryButton.Checked = Not OctonaryButton.Checked

            'set main variable to currentvalue & save to db
            AppState.IsEnabled = OctonaryButton.Checked
            ' Boolean.ToString stores the text "True" or "False" under the resolved key, with
            ' False as the third argument.
            AppState.Config.SetStoredValue(StringResolver.GetString(-780214782), AppState.IsEnabled.ToString(), False)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenMainWindow(ByVal sender As Object, ByVal e As System.EventArgs) Handles DenaryButton.Click
        Try
            ' An empty string from SelectDatabaseFile means no error, and any other text is shown.
            ' DefInst.Show() runs in either case, so the form appears even after a selection that
            ' reported an error.
            Dim errMsg As String = SelectDatabaseFile(String.Empty, False)
            If errMsg <> String.Empty Then
                MsgBox(errMsg)
            End If
            DefInst.Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub RunSyncCheck(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        Try
            If LicenseChecker.CheckHostAccess(StringResolver.GetString(-780207133), True) Then
                ' Makes the same call as OpenMainWindow but with True as the second argument,
                ' behind an access check, and without showing DefInst afterwards.
                Dim errMsg As String = SelectDatabaseFile(String.Empty, True)
                If errMsg <> String.Empty Then
                    MsgBox(errMsg)
                End If
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub RunProcessing(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackupProperty.Click
        Try
            If LicenseChecker.CheckHostAccess(StringResolver.GetString(-780207119), True) Then
                ' BackupDatabase runs only after the check passes; its failures land in the Catch
                ' below.
                BackupDatabase()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub DispatchReport(ByVal sender As Object, ByVal e As System.EventArgs) Handles UndenaryButton.Click, DuodenaryButton.Click, TredenaryButton.Click, ButtonItem7.Click, QuindenaryButton.Click, SexdenaryButton.Click, SeptendenaryButton.Click, OctodenaryButton.Click, VigenaryButton.Click, ButtonItem8.Click
        Try
            ' CallByName reads a property, named by the resolved string, from whichever of the ten
            ' items raised the click. The lookup is late-bound at run time, and the value's text
            ' becomes the report name. An item without that property throws, and the error is
            ' logged.
            RunReportByName(CallByName(sender, StringResolver.GetString(-780216734), CallType.Get).ToString())
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    'runs the report that belongs to the selected menu text
    Private Sub RunReportByName(ByVal reportName As String)
        ' Each case maps one item text to one report key, which is passed to
        ' ReportBuilder.RenderReportWithCursor with two empty strings and False. Case values are
        ' resolved on every call and tried in order until one matches, and text that matches none
        ' renders nothing.
        Try
            Select Case reportName
                Case StringResolver.GetString(-780221465)
                    ReportBuilder.RenderReportWithCursor(StringResolver.GetString(-780216727), String.Empty, String.Empty, False)
                Case StringResolver.GetString(-780222303)
                    ReportBuilder.RenderReportWithCursor(StringResolver.GetString(-780216712), String.Empty, String.Empty, False)
                Case StringResolver.GetString(-780222382)
                    ReportBuilder.RenderReportWithCursor(StringResolver.GetString(-780216823), String.Empty, String.Empty, False)
                Case StringResolver.GetString(-780221556)
                    ReportBuilder.RenderReportWithCursor(StringResolver.GetString(-780216795), String.Empty, String.Empty, False)
                Case StringResolver.GetString(-780221525)
                    ReportBuilder.RenderReportWithCursor(StringResolver.GetString(-780216769), String.Empty, String.Empty, False)
                Case StringResolver.GetString(-780222458)
                    ReportBuilder.RenderReportWithCursor(StringResolver.GetString(-780216373), String.Empty, String.Empty, False)
                Case StringResolver.GetString(-780221587)
                    ReportBuilder.RenderReportWithCursor(StringResolver.GetString(-780217534), String.Empty, String.Empty, False)
                Case StringResolver.GetString(-780221667)
                    ReportBuilder.RenderReportWithCursor(StringResolver.GetString(-780216347), String.Empty, String.Empty, False)
                Case StringResolver.GetString(-780221978)
                    ReportBuilder.RenderReportWithCursor(StringResolver.GetString(-780216329), String.Empty, String.Empty, False)
                Case StringResolver.GetString(-780221635)
                    ReportBuilder.RenderReportWithCursor(StringResolver.GetString(-780216443), String.Empty, String.Empty, False)
            End Select
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenSummaryForm(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Shows the SummaryForm default instance with no access check.
            My.Forms.SummaryForm.Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenRentChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrigintaOneButton.Click
        'CATEGORY: Tenants Menu
        Try
            ' The rent-change, lease-renewal and comment-card handlers show their shared instances
            ' directly, with no access check.
            RentChange.DefInstance.Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenLeaseRenewal(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrigintaTwoButton.Click
        'CATEGORY: Menu tenants
        Try
            LeaseRenewal.DefInstance.Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenCommentCard(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrigintaFiveButton.Click
        Try
            CommentCard.DefInstance.Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the child forms that no other handler opens, one for each of these items.
    ''' </summary>
    Private Sub OpenChildForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click, ButtonItem6.Click, RentRollButton.Click, AddVendorButton.Click, ManageInventoryButton.Click, ManagePOButton.Click, ExportButton.Click
        Try
            ' sender is compared by reference with Is, so only these exact item objects match; a
            ' sender outside the list falls through and opens nothing.
            If sender Is ButtonItem5 Then
                My.Forms.ManageProperty.Show()
            ElseIf sender Is ButtonItem6 Then
                My.Forms.ManageUnits.Show()
            ElseIf sender Is RentRollButton Then
                My.Forms.RentRoll.Show()
            ElseIf sender Is AddVendorButton Then
                My.Forms.ManageVendor.Show()
            ElseIf sender Is ManageInventoryButton Then
                My.Forms.ManageInventory.Show()
            ElseIf sender Is ManagePOButton Then
                My.Forms.ManagePurchaseOrder.Show()
            ElseIf sender Is ExportButton Then
                My.Forms.Export.Show()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub CloseWindow(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        'CATEGORY: File Menu
        Try
            ' Wired to the tray context menu, this closes the form the same way ExitApplication
            ' does.
            Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub


    Private Sub RestoreWindow(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick, DisplayWorkToolsToolStripMenuItem.Click
        'Category: Form Buttons & Context menu
        Try
            ' Visible is set before WindowState, so a form hidden to the tray is shown first and
            ' then brought back from minimized to normal size.
            Me.Visible = True
            Me.WindowState = FormWindowState.Normal
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub RestoreAndOpenForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewRemindersToolStripMenuItem.Click
        Try
            Me.Visible = True
            Me.WindowState = FormWindowState.Normal
            ' ReminderForm opens only after the main form has been restored, so it appears
            ' alongside a visible main window.
            My.Forms.ReminderForm.Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Friend Sub LoadComboBoxes()

        Try

            ' Both property combos are cleared and given one leading entry before the query. Index
            ' 0 is therefore always that entry, and reader rows start at index 1. The name and id
            ' lists stay parallel because each row adds one item to both, so the same index refers
            ' to the same property.
            GetPropertyNameCombo().Items.Clear()
            GetPropertyIdCombo().Items.Clear()
            GetPropertyNameCombo().Items.Add(StringResolver.GetString(-780216431))
            GetPropertyIdCombo().Items.Add(StringResolver.GetString(-780212037))
            ' The query's rows are read from AppState.PrimaryReader, not from a return value, so
            ' this relies on ExecuteReader leaving its result in that shared reader.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780216406))
            ' Rows are read only if the reader is still open; if it is already closed, the combos
            ' keep just their leading entry.
            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read()
                    'add items to combo
                    GetPropertyNameCombo().Items.Add(AppState.PrimaryReader(StringResolver.GetString(-780216487)).ToString())
                    GetPropertyIdCombo().Items.Add(AppState.PrimaryReader(StringResolver.GetString(-780216460)).ToString())
                Loop
                ' The reader is closed after the loop so the shared reader is free for the next
                ' query. A closed reader is left as it is.
                AppState.PrimaryReader.Close()
            End If

            ' SelectedIndex 0 is valid even when the query returned no rows, because the leading
            ' entry was added above.
            GetPropertyNameCombo().SelectedIndex = 0
            GetPropertyIdCombo().SelectedIndex = 0

            ' The unit combos are reset to just their leading entries with no query, and their id
            ' combo gets the same resolved first entry as the property id combo.
            GetUnitNameCombo().Items.Clear()
            GetUnitIdCombo().Items.Clear()
            GetUnitNameCombo().Items.Add(StringResolver.GetString(-780216571))
            GetUnitIdCombo().Items.Add(StringResolver.GetString(-780212037))
            GetUnitNameCombo().SelectedIndex = 0
            GetUnitIdCombo().SelectedIndex = 0
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

End Class
