' Builds a list of clickable reminders when the form loads. On load the form moves to the top-left
' corner and SetupReminders runs database lookups through the primary and secondary readers shared
' in AppState. It adds one link for each reminder that applies, up to three: commission payment,
' recurring charges and cleared deposits. LoadReminderName stacks each link below the one before
' it. The link's tag later tells LinkLabel_LinkClicked which screen to open.
Option Explicit On

Public Class ReminderForm


    Public Sub New()
        InitializeComponent()
        ' The parent window is set and shown so that this child form has a visible MDI container
        ' to open inside.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

    Private Sub ReminderForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Pins the form to the top-left of the parent's client area before the reminders are
            ' laid out.
            Me.Left = 0
            Me.Top = 0
            SetupReminders()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Close()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub SetupReminders()
        Try
            '---- there will be a notice for ApplyCharges, if applicable
            ' there will be a notice for a Commission 

            Dim ApplyChargesNeeded As Boolean = False
            Dim CommissionNeeded As Boolean = False
            Dim dfi As System.Globalization.DateTimeFormatInfo = New System.Globalization.DateTimeFormatInfo()

            Dim RecDue As String
            Dim BalDue As Decimal = 0
            Dim PayPending As Decimal = 0
            ' iPos counts links already placed and feeds LoadReminderName's lookup of the previous
            ' link, so it must rise by one after each placed link.
            Dim iLoop As Integer = 0
            Dim iPos As Integer = 0

            ' Uses the date five days ahead, with time dropped, so the commission reminder appears
            ' near month end. Example: LastUpdate 15 March, today 28 March gives 2 April, a month
            ' difference of 1, so the reminder shows.
            Dim CurrentMonth As Date = Format(DateAdd(DateInterval.Day, 5, Now), "Short Date")
            If (DateDiff(DateInterval.Month, AppState.LastUpdate, CurrentMonth) > 0) Then
                iLoop += 1
                ' Names the month after LastUpdate. For LastUpdate 15 March the text reads April,
                ' with April's year.
                LoadReminderName(iPos, iLoop, "Monthly commission payment pending for " & dfi.GetMonthName(CInt(Format(DateAdd(DateInterval.Month, 1, AppState.LastUpdate), "MM"))) & " " & Format(DateAdd(DateInterval.Month, 1, AppState.LastUpdate), "yyyy") & ": Click here to make payment", "PayCommission")
                iPos += 1
            End If


            OleDbHelper.ExecuteReader("History")
            If AppState.PrimaryReader.IsClosed = False Then
                While AppState.PrimaryReader.Read
                    ' DueDate is today's date shifted by the row's Frequency value in days.
                    Dim DueDate As Date = DateAdd(DateInterval.Day, CInt(AppState.PrimaryReader.Item("Frequency").ToString), CDate(Format(Now, "Short Date")))
                    '---- Make sure this is recurrng Charge is still pending
                    BalDue = 0
                    PayPending = 0
                    ' The query name is built from the row's NextRec_ID. If several rows come
                    ' back, the last Balance read wins.
                    RecDue = "HistoryPending" & CInt(AppState.PrimaryReader.Item("NextRec_ID").ToString)
                    OleDbHelper.ExecuteSecondaryReader(RecDue)
                    If (AppState.SecondaryReader.IsClosed = False) Then
                        While AppState.SecondaryReader.Read
                            BalDue = AppState.SecondaryReader.Item("Balance").ToString
                        End While
                        AppState.SecondaryReader.Close()
                    End If

                    ' Same lookup under the " - " query name, giving the amount already pending
                    ' for payment.
                    RecDue = "HistoryPending - " & CInt(AppState.PrimaryReader.Item("NextRec_ID").ToString)
                    OleDbHelper.ExecuteSecondaryReader(RecDue)
                    If (AppState.SecondaryReader.IsClosed = False) Then
                        While AppState.SecondaryReader.Read
                            PayPending = AppState.SecondaryReader.Item("Balance").ToString
                        End While
                        AppState.SecondaryReader.Close()
                    End If
                    ' A charge counts only while its balance exceeds what is already pending and
                    ' more whole days than zero have passed since DueDate.
                    If BalDue > PayPending Then
                        If (DateDiff(DateInterval.Day, DueDate, Now) > 0) Then
                            '---- see if Charge is pending
                            ApplyChargesNeeded = True
                            AppState.SecondaryReader.Close()
                        End If
                    End If
                    ' One reminder covers all charges, so scanning stops at the first pending one.
                    If ApplyChargesNeeded = True Then
                        Exit While
                    End If
                End While
                AppState.PrimaryReader.Close()
            End If

            If ApplyChargesNeeded = True Then
                iLoop += 1
                LoadReminderName(iPos, iLoop, "Recurring Charges are pending: Click here to apply recurring charges", "ApplyCharges")
                iPos += 1
            End If

            ' Appends today's short date and an apostrophe to the query name. Any returned row
            ' sets the commission reminder.
            OleDbHelper.ExecuteReader("CheckDeposits" & Format(Now, "Short Date").ToString & Chr(39))
            If AppState.PrimaryReader.IsClosed = False Then
                While AppState.PrimaryReader.Read
                    CommissionNeeded = True
                End While
                AppState.PrimaryReader.Close()
            End If

            If CommissionNeeded = True Then
                iLoop += 1
                LoadReminderName(iPos, iLoop, "Deposits have cleared, commission is due. Click here to record commission", "RecordCommission")
                iPos += 1
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Adds a link to XpReminderBox. The first link (iPosBy 0) sits at Y 68, and each later one
    ''' sits 35 below the link named with the previous index. That link must already exist, so links
    ''' are added in order. Example: iPosBy 2 lands at 138.
    ''' </summary>
    Private Sub LoadReminderName(ByVal iPosBy As Integer, ByVal iLoopBy As Integer, ByVal sLinkName As String, ByVal sTag As String)
        Try
            Dim iY As Integer
            If iPosBy > 0 Then
                iY = XpReminderBox.Controls.Item("RemLink" & CStr(iPosBy - 1)).Location.Y + 35
            Else
                iY = 68
            End If
            Dim RemLink As New LinkLabel
            RemLink.SetBounds(12, iY, 503, 35)
            RemLink.Text = sLinkName
            RemLink.Font = New Font("Verdana", 9)
            RemLink.Name = "RemLink" & iPosBy.ToString
            ' The tag is the key that LinkLabel_LinkClicked switches on.
            RemLink.Tag = sTag
            AddHandler RemLink.LinkClicked, AddressOf LinkLabel_LinkClicked
            XpReminderBox.Controls.Add(RemLink)
            RemLink = Nothing

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Places a bold label named with iLoop, 60 pixels below whichever is lower: the previous label
    ''' or the previous link in Me.Controls. The first label sits at Y 46.
    ''' </summary>
    Private Sub LoadReminder(ByVal iPos As Integer, ByVal iLoop As Integer, ByVal sRem As String)
        Try
            Dim iY As Integer

            If iLoop > 0 Then
                If (Me.Controls.Item("Rem" & CStr(iLoop - 1)).Location.Y) > (Me.Controls.Item("RemLink" & CStr(iPos - 1)).Location.Y) Then
                    iY = (Me.Controls.Item("RemLink" & CStr(iPos - 1)).Location.Y) + 60
                Else
                    iY = (Me.Controls.Item("Rem" & CStr(iLoop - 1)).Location.Y) + 60
                End If
            Else
                iY = 46
            End If
            Dim LblRem As New Label
            LblRem.SetBounds(12, iY, 191, 23)
            LblRem.Font = New Font("Verdana", 10, FontStyle.Bold)
            LblRem.Text = sRem
            LblRem.Name = "Rem" & iLoop.ToString
            Me.Controls.Add(LblRem)
            LblRem = Nothing
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub


    Private Sub LinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Try
            Dim senderLink As LinkLabel = CType(sender, LinkLabel)
            ' Apply Charges opens only after the host access check passes. Both commission tags
            ' open the same ToWPM screen.
            Select Case CStr(senderLink.Tag)
                Case "ApplyCharges" 'Apply Charges
                    If LicenseChecker.CheckHostAccess("Apply Charges", True) = False Then
                        Exit Sub
                    End If
                    ApplyCharges.DefInstance.Show()
                Case "RecordCommission", "PayCommission"
                    ToWPM.Show()
            End Select
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

End Class
