''' <summary>
''' Shows a rent roll grid inside the Startup MDI parent. On load it adds one row per record read
''' through AppState.PrimaryReader: a tenant and address link, the last date, the rent, the next
''' rent date and a per-unit total. It then fills the unit count, rent total and occupancy labels.
''' The per-unit total comes from GetTotalRent, which reads AppState.SecondaryReader while the
''' primary reader is still open, so the two readers must stay separate. Each row's Tag keeps its
''' Unit_ID, and a click on the tenant link hands that ID to the Unit form.
''' </summary>
Public Class RentRoll

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()

    End Sub

    Private Sub RentRoll_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Pins the child to the top-left corner of the MDI client area before the grid is
            ' filled.
            Me.Top = 0
            Me.Left = 0
            LoadRentRoll()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from scratch and recomputes the summary labels, so it can be called again
    ''' to refresh the form.
    ''' </summary>
    Friend Sub LoadRentRoll()
        Try
            Dim RSqft As Double = 0
            Dim Occupied As Integer = 0
            Dim RowCount As Integer = 0
            Dim LastTenant As String = String.Empty

            ' Clearing first keeps a reload from appending duplicate rows.
            RecordGrid.Rows.Clear()

            OleDbHelper.ExecuteReader(" DECLARE @dt Date " _
                        & " Set @dt = CAST(Getdate AS DATE)" _
                        )

            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read
                    RowCount += 1
                    ' Any Vacant value other than 1 counts the unit as occupied.
                    If CInt(AppState.PrimaryReader("Vacant").ToString) <> 1 Then
                        Occupied += 1
                    End If

                    Dim Tenants As String = AppState.PrimaryReader("TName1").ToString & vbNewLine & AppState.PrimaryReader("Unit_Address").ToString

                    Dim DataGridRow As New System.Windows.Forms.DataGridViewRow
                    Dim TenantCell As New System.Windows.Forms.DataGridViewLinkCell
                    Dim LastDateCell As System.Windows.Forms.DataGridViewTextBoxCell
                    Dim StartDateCell As System.Windows.Forms.DataGridViewTextBoxCell
                    Dim MonthlyCell As System.Windows.Forms.DataGridViewTextBoxCell
                    Dim UnitCell As System.Windows.Forms.DataGridViewTextBoxCell


                    ' When consecutive rows share the same tenant and address, only the first
                    ' shows the link text. For example, three rows for the same tenant show the
                    ' name once and then two blank cells.
                    If LastTenant = Tenants Then
                        TenantCell.Value = ""
                    Else
                        TenantCell.Value = Tenants
                    End If
                    LastTenant = Tenants

                    DataGridRow.Cells.Add(TenantCell)
                    TenantCell = Nothing


                    LastDateCell = New System.Windows.Forms.DataGridViewTextBoxCell
                    LastDateCell.Value = AppState.PrimaryReader("L_Date")
                    DataGridRow.Cells.Add(LastDateCell)
                    LastDateCell = Nothing

                    ' Despite its name, this cell holds the formatted rent, or "N/A" when Rent is
                    ' null.
                    StartDateCell = New System.Windows.Forms.DataGridViewTextBoxCell

                    If IsDBNull(AppState.PrimaryReader("Rent")) = False Then
                        StartDateCell.Value = Format(AppState.PrimaryReader("Rent"), "$#,###.00")
                    Else
                        StartDateCell.Value = "N/A"
                    End If

                    DataGridRow.Cells.Add(StartDateCell)
                    StartDateCell = Nothing


                    ' A null Rent becomes an empty string, and Val returns 0 for it, so rows shown
                    ' as "N/A" add nothing to the total.
                    RSqft += CDec(Val(AppState.PrimaryReader("Rent").ToString))

                    ' This cell holds the NextRent date as MM/dd/yyyy, and the cell named UnitCell
                    ' below holds the computed total rent.
                    MonthlyCell = New System.Windows.Forms.DataGridViewTextBoxCell

                    If IsDBNull(AppState.PrimaryReader("NextRent")) = False Then
                        MonthlyCell.Value = Format(CDate(AppState.PrimaryReader("NextRent")), "MM/dd/yyyy")
                    Else
                        MonthlyCell.Value = String.Empty
                    End If

                    DataGridRow.Cells.Add(MonthlyCell)
                    MonthlyCell = Nothing

                    UnitCell = New System.Windows.Forms.DataGridViewTextBoxCell
                    UnitCell.Value = GetTotalRent(CInt(AppState.PrimaryReader("Unit_ID").ToString))
                    DataGridRow.Cells.Add(UnitCell)
                    UnitCell = Nothing

                    ' The Unit_ID string travels with the row so the click handler can pass it to
                    ' the Unit form.
                    DataGridRow.Tag = AppState.PrimaryReader("Unit_ID").ToString

                    RecordGrid.Rows.Add(DataGridRow)
                    DataGridRow = Nothing

                Loop
                AppState.PrimaryReader.Close()
            End If

            UnitsLabel.Text = RowCount.ToString & " Units"

            TotalRentLabel.Text = Format(RSqft, "$#,###.00")

            ' Integer division in VB yields a Double, so 8 occupied of 10 units gives 80 and shows
            ' "80.00%".
            OccupancyLabel.Text = Format((Occupied / RowCount) * 100, "##0.00") & "%"


        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try

    End Sub

    Private Sub RecordGrid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RecordGrid.CellContentClick
        Try
            ' Only column 0, the tenant link column, opens a unit.
            If e.ColumnIndex <> 0 Then Exit Sub

            Dim myUnitListForm As Form

            For Each myUnitListForm In Startup.DefInst.MdiChildren

                ' If the Unit form is already an MDI child, it is brought forward as it is, and
                ' its Tag is not replaced.
                If myUnitListForm Is Unit.DefInstance Then
                    MsgBox("Unit(s) are already open!", MsgBoxStyle.Information) : myUnitListForm.Show() : myUnitListForm.Focus() : Exit Sub
                End If
            Next

            ' The selected row's Tag is the Unit_ID, and it is assigned before Show so the Unit
            ' form can read it while loading.
            Unit.DefInstance.Tag = sender.CurrentRow.Tag
            Unit.DefInstance.Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try
    End Sub
    Private Function GetTotalRent(ByVal UnitID As Integer) As String
        ' The result is preset so that any exception, such as CDec on a null RentAmt, returns
        ' "N/A".
        GetTotalRent = "N/A"

        Dim ID As Decimal = 0
        Dim Adj As Decimal = 0
        Dim AddSub As Decimal = 0
        Dim Total As Decimal = 0
        Dim costar As Decimal = 0
        Dim LateFees As Decimal = 0
        Dim Reimb As Decimal = 0
        Dim PC As Decimal = 0
        Dim xtra As Decimal = 0

        Try
            Dim sqlCMD As String

            sqlCMD = "SELECT * FROM Rent_Roll RR WHERE RR.UnitID = " & CStr(UnitID)
            OleDbHelper.ExecuteSecondaryReader(sqlCMD)
            If AppState.SecondaryReader.IsClosed = False Then
                Do While AppState.SecondaryReader.Read
                    ' The branches are checked in order and the first match wins. Tenant_Name is
                    ' tested only when Add_Sub matches none of the listed keywords.
                    If AppState.SecondaryReader("Add_Sub").ToString.ToUpper.Contains("ADDITIONAL") Then
                        ID += CDec(AppState.SecondaryReader("RentAmt").ToString)
                    ElseIf AppState.SecondaryReader("Add_Sub").ToString.ToUpper.Contains("SUBTRACTION") Then
                        Adj += CDec(AppState.SecondaryReader("RentAmt").ToString)
                    ElseIf AppState.SecondaryReader("Add_Sub").ToString.ToUpper.Contains("LATE") Then
                        LateFees += CDec(AppState.SecondaryReader("RentAmt").ToString)
                    ElseIf AppState.SecondaryReader("Add_Sub").ToString.ToUpper.Contains("COSTAR") Then
                        costar += CDec(AppState.SecondaryReader("RentAmt").ToString)
                    ElseIf AppState.SecondaryReader("Add_Sub").ToString.ToUpper.Contains("REIMB") Then
                        Reimb += CDec(AppState.SecondaryReader("RentAmt").ToString)
                    ElseIf AppState.SecondaryReader("Add_Sub").ToString.ToUpper.Contains("P.CHARGES") Then
                        PC += CDec(AppState.SecondaryReader("RentAmt").ToString)
                    ElseIf AppState.SecondaryReader("Tenant_Name").ToString = "xTRA" Then
                        xtra += CDec(AppState.SecondaryReader("RentAmt").ToString)
                    ElseIf AppState.SecondaryReader("Tenant_Name").ToString = "UNKNOWN" Then
                        AddSub += CDec(AppState.SecondaryReader("RentAmt").ToString)
                    End If
                Loop
                AppState.SecondaryReader.Close()
            End If

            ' Each pair is netted and added only when the difference is positive. For example, ID
            ' 500 and Adj 100 add 400, while LateFees 20 and costar 50 add nothing.
            If ID - Adj > 0 Then Total += ID - Adj
            If LateFees - costar > 0 Then Total += LateFees - costar
            If Reimb - PC > 0 Then Total += Reimb - PC
            If xtra - AddSub > 0 Then Total += xtra - AddSub

            ' The total is formatted the same way as the rent column, so 400 displays as
            ' "$400.00".
            GetTotalRent = Format(Total, "$#,###.00")
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try
    End Function

End Class
