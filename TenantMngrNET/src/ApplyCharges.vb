Option Strict Off
Option Explicit On

''' <summary>
''' Lists the charges for one tenant, or for all tenants, in ListView1. The rows can be edited and
''' written back to the Charges and Fees tables, or printed as one report per checked row.
''' </summary>
Public Class ApplyCharges

    Private Shared s_vb6FormDefInstance As ApplyCharges

    Private Shared s_InitializingDefInstance As Boolean

    Private isLoading As Boolean
    Private selectedName As String
    Private selectedID As String
    Private aItem As System.Windows.Forms.ListViewItem
    ''' <summary>
    ''' Set only by MyXPButton2_Click. SaveChanges_Click reads it to decide whether to add a
    ''' UserActivtyLogs row.
    ''' </summary>
    Dim verified As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Building this form also makes Startup.DefInst its MDI parent and shows that parent.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

    ''' <summary>
    ''' Creates a new form when none exists or the last one was disposed. Because Close disposes the
    ''' form, the first access after Close builds a fresh instance.
    ''' </summary>
    Public Shared Property DefInstance() As ApplyCharges
        Get
            If s_vb6FormDefInstance Is Nothing OrElse s_vb6FormDefInstance.IsDisposed Then
                s_InitializingDefInstance = True
                s_vb6FormDefInstance = New ApplyCharges()
                s_InitializingDefInstance = False
            End If
            Return s_vb6FormDefInstance
        End Get
        Set(ByVal Value As ApplyCharges)
            s_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub TenantFees_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Me.Left = 0
            Me.Top = 0

            ' Both combos get a placeholder at index 0, then one entry per reader row. So index i
            ' in ComboBox1 (the name) matches index i in ComboBox2 (the TenantID).
            ComboBox1.Items.Clear()
            ComboBox2.Items.Clear()
            ComboBox1.Items.Add("Please Select a name...")
            ComboBox2.Items.Add("All")

            ' ExecuteReader leaves its results in the shared AppState.PrimaryReader. The reader is
            ' drained and closed here so the next query can reuse it.
            OleDbHelper.ExecuteReader("Select * from qryIndividuals Order by LastName")
            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read
                    ComboBox1.Items.Add(AppState.PrimaryReader.Item("Name"))
                    ComboBox2.Items.Add(AppState.PrimaryReader.Item("TenantID"))
                Loop
                AppState.PrimaryReader.Close()
            End If

            isLoading = False
            If AppState.IsEnabled Then
                BalloonTip1.Enabled = True
            Else
                BalloonTip1.Enabled = False
            End If
            ' The combo was just refilled, so setting index 0 raises SelectedIndexChanged. That
            ' handler loads the charges for all tenants.
            ComboBox1.SelectedIndex = 0
            ComboBox2.SelectedIndex = 0

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Try
            ' Passes the clicked row's position to dlgCharge before showing it modally. If no row
            ' is selected, the exception is logged by the Catch.
            If ListView1.SelectedItems(0).Index > -1 Then
                dlgCharge.DefInstance._rowIndex = ListView1.SelectedItems(0).Index
                dlgCharge.DefInstance.ShowDialog()
            End If
        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub MyXPButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyXPButton2.Click
        Try
            Dim index As Integer
            For index = 0 To ListView1.Items.Count - 1
                ' Option Strict is Off, so the balance text is converted and compared with zero as
                ' a number. For example, "1,250.00" counts as greater than 0.
                If ListView1.Items.Item(index).SubItems(2).Text > 0 Then
                    ' Only rows with a positive balance get AppState.Balance in column 3. For
                    ' example, 1234.5 is shown as "1,234.50".
                    ListView1.Items.Item(index).SubItems(3).Text = Format(AppState.Balance, "#,##0.00")
                End If
            Next index
            verified = True
        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each checked row sends two UPDATE statements. If any statement returns -1, the loop stops
    ''' and the form stays open, but rows already written stay saved.
    ''' </summary>
    Private Sub SaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveChanges.Click
        Try
            Dim index As Integer
            Dim sql As String
            For index = 0 To ListView1.Items.Count - 1

                If ListView1.Items.Item(index).Checked Then
                    sql = "Update Charges"
                    ' CDbl removes the display formatting, so "1,234.50" becomes 1234.5 in the SQL
                    ' text.
                    sql = sql & " SET Amount=" & CDbl(ListView1.Items.Item(index).SubItems(4).Text) & ""
                    ' Column 3's text is wrapped in # as a date literal for the OleDb query.
                    sql = sql & ",ChargeDate= #" & ListView1.Items.Item(index).SubItems(3).Text & "#"
                    sql = sql & " WHERE ChargeID=" & ListView1.Items.Item(index).Tag.ToString
                    If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                        Exit Sub
                    End If
                    sql = "Update Fees"
                    sql = sql & " SET Step=" & CDbl(ListView1.Items.Item(index).SubItems(5).Text) & ""
                    ' StepStarted is only written when column 6 holds a valid date. A blank cell
                    ' leaves the stored value unchanged.
                    If IsDate(ListView1.Items.Item(index).SubItems(6).Text) Then
                        sql = sql & ", StepStarted= #" & ListView1.Items.Item(index).SubItems(6).Text & "#"
                    End If
                    ' The subquery uses the ChargeID kept in the row's Tag to find the fee that
                    ' the charge belongs to.
                    sql = sql & " WHERE FeeID=(SELECT FeeID FROM Charges WHERE ChargeID=" & ListView1.Items.Item(index).Tag.ToString & ")"
                    If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                        Exit Sub
                    End If
                End If
            Next
            ' The log row is only written if MyXPButton2 was clicked since the form was created.
            If verified Then
                sql = "Insert into UserActivtyLogs"
                sql = sql & " Values (#" & Now & "#,'"
                sql = sql & "','Batch Changed Fees to the following Tenants:" & AppState.MaxRows & "')"
                If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                    Exit Sub
                End If
            End If
            ' This line is reached only when every statement succeeded.
            Me.Close()
        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' ComboBox1 index 0 ("Please Select a name...") lists every charge, oldest end date first. Any
    ''' other index filters on the TenantID at the same index in ComboBox2, newest first, with
    ''' single quotes doubled.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            If ComboBox1.SelectedIndex > 0 Then
                OleDbHelper.ExecuteReader("SELECT *, Fees.CurrentBalance AS CurrentBalance1, Charges.Amount AS Amount1  from Fees,Charges Where Fees.Feeid = Charges.FeeID and Name = '" & ComboBox2.Items(ComboBox1.SelectedIndex).ToString.Replace("'", "''") & "' Order by Charges.Enddate DESC")
            Else
                OleDbHelper.ExecuteReader("SELECT *, Fees.CurrentBalance AS CurrentBalance1, Charges.Amount AS Amount1 from Fees, Charges where Fees.FeeID = Charges.FeeID Order by Charges.Enddate")
            End If
            ' Clears the list before reading, so rows from the previous selection never mix with
            ' the new ones.
            ListView1.Items.Clear()
            If Not AppState.PrimaryReader.IsClosed Then
                While AppState.PrimaryReader.Read

                    Dim llvFee As String = AppState.PrimaryReader.Item("FeeName").ToString
                    aItem = New ListViewItem()
                    aItem.Text = llvFee
                    ' The aliases Amount1 and CurrentBalance1 pick the Charges amount and the Fees
                    ' balance out of the joined row.
                    aItem.SubItems.Add(Format(AppState.PrimaryReader.Item("Amount1"), "#,##0.00"))
                    aItem.SubItems.Add(Format(AppState.PrimaryReader.Item("CurrentBalance1"), "#,##0.00"))
                    ' Columns 3 and 4 start at "0.00". MyXPButton2 later fills column 3, and both
                    ' columns are saved by SaveChanges_Click.
                    aItem.SubItems.Add("0.00")
                    aItem.SubItems.Add("0.00")
                    If Not IsDBNull(AppState.PrimaryReader.Item("Name")) Then
                        aItem.SubItems.Add(AppState.PrimaryReader.Item("Name").ToString)
                    Else
                        aItem.SubItems.Add(String.Empty)
                    End If
                    ' The operator is And, not AndAlso, so both tests run. IsDate returns False
                    ' for DBNull, which gives a blank cell either way.
                    If Not IsDBNull(AppState.PrimaryReader.Item("StepStarted")) And IsDate(AppState.PrimaryReader.Item("StepStarted")) Then
                        aItem.SubItems.Add(AppState.PrimaryReader.Item("StepStarted").ToString)
                    Else
                        aItem.SubItems.Add(String.Empty)
                    End If
                    ' The ChargeID kept in Tag is the key used by SaveChanges_Click and by the
                    ' reports.
                    aItem.Tag = AppState.PrimaryReader.Item("ChargeID")
                    Me.ListView1.Items.Add(aItem)
                    aItem = Nothing
                End While
                AppState.PrimaryReader.Close()
            End If

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' For each checked row, loads a report chosen by fee name, passing the ChargeID and the
    ''' TenantID of the current ComboBox1 selection.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim index As Integer
            For index = 0 To ListView1.Items.Count - 1
                If ListView1.Items.Item(index).Checked Then
                    ' Only "Rent", "Escrow" and "Default" load a report. Rows with any other fee
                    ' name still reach ReportPreview and Close below.
                    Select Case ListView1.Items.Item(index).Text
                        Case "Rent"
                            Call My.Forms.DataEnvironment1.LoadReport(Application.StartupPath & "\Reports\RentReport.rpt", ListView1.Items.Item(index).Tag.ToString, ComboBox2.Items(ComboBox1.SelectedIndex).ToString)
                        Case "Escrow"
                            Call My.Forms.DataEnvironment1.LoadReport(Application.StartupPath & "\Reports\EscrowReport.rpt", ListView1.Items.Item(index).Tag.ToString, ComboBox2.Items(ComboBox1.SelectedIndex).ToString)
                        Case "Default"
                            Call My.Forms.DataEnvironment1.LoadReport(Application.StartupPath & "\Reports\DefaultReport.rpt", ListView1.Items.Item(index).Tag.ToString, ComboBox2.Items(ComboBox1.SelectedIndex).ToString)
                    End Select
                    ' The preview and the DataEnvironment1 close run once per checked row, so
                    ' several checked rows give several previews in turn.
                    My.Forms.DataEnvironment1.ReportPreview()
                    My.Forms.DataEnvironment1.Close()
                End If
            Next
        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try
    End Sub

End Class
