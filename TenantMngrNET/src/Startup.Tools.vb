Imports System.IO
Imports DevComponents.DotNetBar

Partial Public Class Startup
    Inherits Office2007RibbonForm

    ''' <summary>
    ''' Runs a day-by-day billing pass. The first query finds the oldest StartDate, and each day
    ''' from then until today is replayed. For each day, it reads one set of rows, looks up matching
    ''' rows for each tenant, and issues the update and insert statements for them. Both readers
    ''' live in AppState and are filled by OleDbHelper, so each one must be closed before it is
    ''' reopened.
    ''' </summary>
    Private Sub RunBillingCycle()
        Try
            Dim Lateit As Boolean = False
            Dim NextDate As String = String.Empty
            ' Starts at 0, so a StartDate has to be at least one whole day before now for Lateit
            ' to become True.
            Dim Days As Integer
            Dim ChecklateStart As String = String.Empty
            Dim DueDate As Date

            Dim conditionlate As Boolean = False
            Dim WhatIdtochargelate As String = String.Empty
            Dim WhattochargeIdlate As String = String.Empty
            Dim PropertyIDtocharge As Integer = 0
            Dim PrevLateFeesID As Integer = 0

            ' The result comes back through AppState.PrimaryReader rather than as a return value.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780216555))
            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read
                    ' Keeps the largest age seen, so NextDate ends on the oldest StartDate. For
                    ' example, StartDates 3 and 10 days ago give Days = 10 and NextDate = the one
                    ' 10 days ago.
                    If CInt(DateDiff(DateInterval.Day, CDate(AppState.PrimaryReader.Item("StartDate").ToString), Now)) > Days Then
                        Days = CInt(DateDiff(DateInterval.Day, CDate(AppState.PrimaryReader.Item("StartDate").ToString), Now))
                        Lateit = True
                        NextDate = AppState.PrimaryReader.Item("StartDate").ToString
                    End If
                Loop
                AppState.PrimaryReader.Close()
            End If

            If Lateit = True Then

                ' The range is inclusive, so Days = 10 replays 11 dates, from NextDate through
                ' NextDate + 10 days.
                For DateCount As Integer = 0 To Days
                    ' Dates are written into the SQL text as yyyy/M/d, with no padding on month or
                    ' day.
                    OleDbHelper.ExecuteReader(StringResolver.GetString(-780216526) + Format(DateAdd(DateInterval.Day, DateCount, CDate(NextDate)), "yyyy/M/d") + StringResolver.GetString(-780217111))
                    If Not AppState.PrimaryReader.IsClosed Then
                        Do While AppState.PrimaryReader.Read
                            conditionlate = False
                            ' Opened for each primary row, keyed by TenantID and the replayed
                            ' date, which is passed twice.
                            OleDbHelper.ExecuteSecondaryReader(StringResolver.GetString(-780217103) + AppState.PrimaryReader.Item("TenantID").ToString + StringResolver.GetString(-780217229) + Format(DateAdd(DateInterval.Day, DateCount, CDate(NextDate)), "yyyy/M/d") + StringResolver.GetString(-780217321) + Format(DateAdd(DateInterval.Day, DateCount, CDate(NextDate)), "yyyy/M/d") + StringResolver.GetString(-780217111))
                            If Not AppState.SecondaryReader.IsClosed Then

                                ' If there are several rows, the last one read supplies the three
                                ' values below. conditionlate records only that at least one row
                                ' came back.
                                Do While AppState.SecondaryReader.Read
                                    WhatIdtochargelate = AppState.SecondaryReader.Item(StringResolver.GetString(-780213100)).ToString
                                    WhattochargeIdlate = AppState.SecondaryReader.Item(StringResolver.GetString(-780213076)).ToString
                                    PrevLateFeesID = CInt(AppState.SecondaryReader.Item(StringResolver.GetString(-780218347)).ToString)
                                    conditionlate = True
                                Loop
                                AppState.SecondaryReader.Close()
                            End If

                            ' The two statements differ only in that the matched form adds the
                            ' amount column a second time. Both are scoped to the current
                            ' TenantID.
                            If conditionlate = True Then
                                ChecklateStart = StringResolver.GetString(-780217292) + AppState.PrimaryReader.Item(StringResolver.GetString(-780216844)).ToString + StringResolver.GetString(-780216839) + AppState.PrimaryReader.Item(StringResolver.GetString(-780216844)).ToString + StringResolver.GetString(-780216920) + AppState.PrimaryReader.Item("TenantID").ToString
                            Else
                                ChecklateStart = StringResolver.GetString(-780217292) + AppState.PrimaryReader.Item(StringResolver.GetString(-780216844)).ToString + StringResolver.GetString(-780216920) + AppState.PrimaryReader.Item("TenantID").ToString
                            End If

                            OleDbHelper.ExecuteNonQuery(ChecklateStart)

                            ' Inserts a record built from the values captured above, today's date,
                            ' one text column with a substring replaced, and the amount reparsed
                            ' through CDec. That amount must parse as a number, or the whole pass
                            ' stops in the Catch.
                            ChecklateStart = StringResolver.GetString(-780217021) + AppState.PrimaryReader.Item("TenantID").ToString + StringResolver.GetString(-780214052) + CStr(PrevLateFeesID) + StringResolver.GetString(-780227896) + WhatIdtochargelate + StringResolver.GetString(-780209602) + WhattochargeIdlate + StringResolver.GetString(-780227874) + Format(Now, "yyyy/M/d") + StringResolver.GetString(-780227867) + AppState.PrimaryReader.Item(StringResolver.GetString(-780227964)).ToString.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) + StringResolver.GetString(-780227950) + CStr(CDec(AppState.PrimaryReader.Item(StringResolver.GetString(-780216844)).ToString)) + StringResolver.GetString(-780227922)
                            OleDbHelper.ExecuteNonQuery(ChecklateStart)

                            DueDate = Nothing
                            ' Picks the offset from the base date column. The cases add 14 days, 1
                            ' day, 1 month, 1 quarter, 2 quarters (six months), 7 days and 1 year.
                            ' One case sets a fixed date instead. A base on the 31st plus one
                            ' month is clamped by DateAdd to the last day of a shorter month.
                            Select Case AppState.PrimaryReader.Item(StringResolver.GetString(-780227917)).ToString
                                Case StringResolver.GetString(-780228029)
                                    DueDate = New Date(1970, 1, 1)
                                Case StringResolver.GetString(-780228014)
                                    DueDate = DateAdd(DateInterval.Day, 14, CDate(AppState.PrimaryReader.Item(StringResolver.GetString(-780227998)).ToString))
                                Case StringResolver.GetString(-780227969)
                                    DueDate = DateAdd(DateInterval.Day, 1, CDate(AppState.PrimaryReader.Item(StringResolver.GetString(-780227998)).ToString))
                                Case StringResolver.GetString(-780228093)
                                    DueDate = DateAdd(DateInterval.Month, 1, CDate(AppState.PrimaryReader.Item(StringResolver.GetString(-780227998)).ToString))
                                Case StringResolver.GetString(-780228075)
                                    DueDate = DateAdd(DateInterval.Quarter, 1, CDate(AppState.PrimaryReader.Item(StringResolver.GetString(-780227998)).ToString))
                                Case StringResolver.GetString(-780228059)
                                    DueDate = DateAdd(DateInterval.Quarter, 2, CDate(AppState.PrimaryReader.Item(StringResolver.GetString(-780227998)).ToString))
                                Case StringResolver.GetString(-780228047)
                                    DueDate = DateAdd(DateInterval.Day, 7, CDate(AppState.PrimaryReader.Item(StringResolver.GetString(-780227998)).ToString))
                                Case StringResolver.GetString(-780227646)
                                    DueDate = DateAdd(DateInterval.Year, 1, CDate(AppState.PrimaryReader.Item(StringResolver.GetString(-780227998)).ToString))
                            End Select
                            ' DateDiff is positive only when DueDate falls before the base date.
                            ' When no Case matched, DueDate is still Nothing (year 1), so it is
                            ' replaced by the same fixed date the first Case uses.
                            If DateDiff(DateInterval.Day, DueDate, CDate(AppState.PrimaryReader.Item(StringResolver.GetString(-780227998)).ToString)) > 0 Then
                                DueDate = New Date(1970, 1, 1)
                            End If
                            ChecklateStart = StringResolver.GetString(-780227625) + Format(DueDate, "yyyy/M/d") + StringResolver.GetString(-780227707) + AppState.PrimaryReader.Item(StringResolver.GetString(-780227688)).ToString
                            OleDbHelper.ExecuteNonQuery(ChecklateStart)
                            ' Cleared so the next row never starts from this row's date.
                            DueDate = Nothing

                            ' The primary reader is still open here, so the secondary reader can
                            ' be reused only because it was closed above.
                            OleDbHelper.ExecuteSecondaryReader(StringResolver.GetString(-780227672) + AppState.PrimaryReader.Item("TenantID").ToString + StringResolver.GetString(-780227751) + WhatIdtochargelate + StringResolver.GetString(-780227714) + WhattochargeIdlate + StringResolver.GetString(-780227817) + Format(DateAdd(DateInterval.Day, DateCount, CDate(NextDate)), "yyyy/M/d") + StringResolver.GetString(-780217111))
                            If Not AppState.SecondaryReader.IsClosed Then
                                Do While AppState.SecondaryReader.Read
                                    DueDate = Nothing
                                    ' The due date is always one month after this row's own date
                                    ' column.
                                    DueDate = DateAdd(DateInterval.Month, 1, CDate(AppState.SecondaryReader.Item(StringResolver.GetString(-780227786)).ToString))
                                    ' Chooses between the statement that also writes the computed
                                    ' date and the one that writes only the key column.
                                    If DateDiff(DateInterval.Day, DueDate, CDate(AppState.SecondaryReader.Item(StringResolver.GetString(-780227786)).ToString)) > 0 Then
                                        ChecklateStart = StringResolver.GetString(-780228413) + Format(DueDate, "yyyy/M/d") + StringResolver.GetString(-780228368) + AppState.SecondaryReader.Item(StringResolver.GetString(-780228458)).ToString
                                    Else
                                        ChecklateStart = StringResolver.GetString(-780228455) + AppState.SecondaryReader.Item(StringResolver.GetString(-780228458)).ToString
                                    End If
                                    OleDbHelper.ExecuteNonQuery(ChecklateStart)

                                    ' Same insert shape as before, but the text and amount values
                                    ' come from the secondary row.
                                    ChecklateStart = StringResolver.GetString(-780217021) + AppState.PrimaryReader.Item("TenantID").ToString + StringResolver.GetString(-780214052) + CStr(PrevLateFeesID) + StringResolver.GetString(-780227896) + WhatIdtochargelate + StringResolver.GetString(-780209602) + WhattochargeIdlate + StringResolver.GetString(-780227874) + Format(Now, "yyyy/M/d") + StringResolver.GetString(-780228499) + AppState.SecondaryReader.Item(StringResolver.GetString(-780228596)).ToString + StringResolver.GetString(-780228579) + CStr(CDec(AppState.SecondaryReader.Item(StringResolver.GetString(-780228554)).ToString)) + StringResolver.GetString(-780227922)
                                    OleDbHelper.ExecuteNonQuery(ChecklateStart)

                                    ' The amount from the secondary row is passed twice, scoped to
                                    ' the current tenant.
                                    ChecklateStart = StringResolver.GetString(-780228549) + AppState.SecondaryReader.Item(StringResolver.GetString(-780228554)).ToString + StringResolver.GetString(-780228101) + AppState.SecondaryReader.Item(StringResolver.GetString(-780228554)).ToString + StringResolver.GetString(-780216920) + AppState.PrimaryReader.Item("TenantID").ToString
                                    OleDbHelper.ExecuteNonQuery(ChecklateStart)
                                Loop
                                AppState.SecondaryReader.Close()
                            End If
                            DueDate = Nothing
                        Loop
                        AppState.PrimaryReader.Close()
                    End If

                    ' Runs once per replayed date, after that day's rows have been processed,
                    ' including days with no rows.
                    ChecklateStart = StringResolver.GetString(-780228182) + Format(DateAdd(DateInterval.Day, DateCount, CDate(NextDate)), "yyyy/M/d") + StringResolver.GetString(-780217111)
                    OleDbHelper.ExecuteNonQuery(ChecklateStart)
                Next
            End If

        Catch ex As Exception
            ' Any exception ends the whole pass, and the dates not yet reached are skipped.
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ShowSettingsDialog(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' The dialog is modal, so this handler does not return until the settings form closes.
            My.Forms.SettingsForm.ShowDialog()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenHelpFile(ByVal sender As Object, ByVal e As EventArgs) Handles HelpButton1.Click
        Try
            ' The path is the startup folder plus a resolved suffix. Process.Start opens it with
            ' the shell's associated program, and a missing file throws into the Catch.
            Process.Start(Application.StartupPath & StringResolver.GetString(-780228259))
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#Region "Reports"

    ''' <summary>
    ''' Fills the report box with the names of the .mdb files in the Docs folder under the startup
    ''' path. OpenSelectedReport later rebuilds the full path from the shown name.
    ''' </summary>
    Private Sub LoadFileList()
        Try
            ' Cleared first, so if the Docs folder is missing, Directory.GetFiles throws and the
            ' box is left empty, not stale.
            GetFormFileBox().Items.Clear()
            GetFormFileBox().SelectedIndex = -1
            Dim Fajlok() As String = Directory.GetFiles(Application.StartupPath & "\Docs\", "*.mdb")
            For Each item As String In Fajlok
                ' Strips the extension and splits on both slash kinds, so the last segment is the
                ' bare name. For example, Docs\Lease.mdb becomes Lease.
                Dim mappanev() As String = item.Replace(".mdb", String.Empty).Split("\"c, "/"c)
                Dim legutobbimap As Integer = mappanev.GetUpperBound(0)
                GetFormFileBox().Items.Add(mappanev(legutobbimap))
            Next
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenSelectedReport(ByVal sender As Object, ByVal e As EventArgs) Handles PrintForm.Click
        Try
            ' The name and id combos are parallel lists, so the selected name's index picks the id
            ' at the same position. With no selection, SelectedItem is Nothing or Items(-1)
            ' throws, and the preview is not shown.
            PreviewFile.DefInstance.LoadReportFile(Application.StartupPath & "\Docs\" & GetFormFileBox().SelectedItem.ToString & ".mdb", GetPropertyIdCombo().Items(GetPropertyNameCombo().SelectedIndex).ToString, GetUnitIdCombo().Items(GetUnitNameCombo().SelectedIndex).ToString)
            PreviewFile.DefInstance.Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the unit combos whenever the property changes, keeping the name and id lists in
    ''' step index for index.
    ''' </summary>
    Private Sub LoadTenantList(ByVal sender As Object, ByVal e As EventArgs) Handles PropertyNameCombo.SelectedIndexChanged
        Try
            GetUnitNameCombo().Items.Clear()
            GetUnitIdCombo().Items.Clear()
            ' Index 0 of both lists holds the same sentinel text, so OpenSelectedReport passes
            ' that text as the id when the first entry is chosen.
            GetUnitNameCombo().Items.Add("SELECT ALL DATA")
            GetUnitIdCombo().Items.Add("SELECT ALL DATA")
            ' The property id is taken from the id combo at the selected name's index, the same
            ' pairing OpenSelectedReport relies on.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780228333) & GetPropertyIdCombo().Items(GetPropertyNameCombo().SelectedIndex).ToString & StringResolver.GetString(-780226873))
            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read
                    ' The label joins two columns with a resolved separator. Only TenantID goes
                    ' into the parallel id list.
                    Dim ComboItem As String = AppState.PrimaryReader.Item(StringResolver.GetString(-780226842)).ToString & StringResolver.GetString(-780214052) & AppState.PrimaryReader.Item(StringResolver.GetString(-780221497)).ToString
                    GetUnitNameCombo().Items.Add(ComboItem)
                    GetUnitIdCombo().Items.Add(AppState.PrimaryReader.Item("TenantID").ToString)
                Loop
                AppState.PrimaryReader.Close()
            End If

            ' Always valid because the sentinel entry was added above, even when the query returns
            ' no rows.
            GetUnitNameCombo().SelectedIndex = 0
            GetUnitIdCombo().SelectedIndex = 0

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenUserGuide(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem3.Click
        Try
            ' Works like OpenHelpFile, but with a different path suffix under the startup folder.
            Process.Start(Application.StartupPath & StringResolver.GetString(-780226840))
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ShowAboutForm(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' Shown modeless through the shared instance, so the caller keeps running.
            Splash.DefInst.Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ShowFormByTag(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' Dispatches on the sender control's Name through late binding. A name not listed here
            ' opens nothing.
            Select Case sender.Name.ToString
                Case "PayRent"
                    My.Forms.AddRent.Show()
                Case "PayRentPenalty"
                    My.Forms.AddRentPenalty.Show()
                Case "PaySecurity"
                    My.Forms.AddSecurityDeposit.Show()
            End Select
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ShowSpecialForm(ByVal sender As Object, ByVal e As EventArgs) Handles ManageCorrectiveButton.Click
        Try
            ' Only one name is recognised, and any other sender does nothing.
            Select Case sender.Name.ToString
                Case StringResolver.GetString(-780218949)
                    My.Forms.ManageWorkOrder.Show()
            End Select
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#End Region

End Class
