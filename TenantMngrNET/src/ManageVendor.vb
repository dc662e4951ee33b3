' Lists vendors from the Vendors table in a grid on an MDI child form, and opens or deletes them
' from there. LoadVendors reads rows through the shared AppState.PrimaryReader after
' OleDbHelper.ExecuteReader runs the query. It stores each vendor's ID in the row's Tag. Clicking
' a company link passes that ID to the single VendorForm instance through its Tag, while Show All
' passes 0. Delete runs a SQL delete and then calls LoadVendors again so the grid matches the
' table.
Imports System.Data.OleDb

Public Class ManageVendor

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.MdiParent = Startup.DefInst
        ' Constructing this form also makes the MDI parent visible, so the child has a shown
        ' container.
        Startup.DefInst.Show()

    End Sub

    Private Sub ManageVendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Left = 0
            Me.Top = 0

            LoadVendors()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Rows are cleared first so a reload after a delete doesn't duplicate entries. Cells are added
    ''' in column order: company link, vendor name, phone, note debt, current debt.
    ''' </summary>
    Friend Sub LoadVendors()
        Try
            VendorGrid.Rows.Clear()
            OleDbHelper.ExecuteReader("SELECT * FROM Vendors")
            ' If the shared reader is already closed, no rows are added and the grid stays empty.
            If Not AppState.PrimaryReader.IsClosed Then
                Do Until AppState.PrimaryReader.Read = False
                    Dim row As New DataGridViewRow
                    Dim col As New DataGridViewLinkCell
                    Dim col2 As New DataGridViewTextBoxCell
                    col.Value = AppState.PrimaryReader.Item("CompanyName").ToString
                    row.Cells.Add(col)
                    col = Nothing
                    col2.Value = AppState.PrimaryReader.Item("VendorName").ToString
                    row.Cells.Add(col2)
                    col2 = Nothing
                    col2 = New DataGridViewTextBoxCell
                    col2.Value = AppState.PrimaryReader.Item("Phone").ToString
                    row.Cells.Add(col2)
                    col2 = Nothing
                    col2 = New DataGridViewTextBoxCell
                    col2.Value = AppState.PrimaryReader.Item("NoteDebt").ToString
                    row.Cells.Add(col2)
                    col2 = Nothing
                    col2 = New DataGridViewTextBoxCell
                    col2.Value = AppState.PrimaryReader.Item("CurrentDebt").ToString
                    row.Cells.Add(col2)
                    col2 = Nothing
                    ' The ID kept here is what the link click hands to VendorForm.
                    row.Tag = AppState.PrimaryReader.Item("ID")
                    VendorGrid.Rows.Add(row)
                    row = Nothing
                Loop
                AppState.PrimaryReader.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub VendorGrid_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VendorGrid.CellContentClick
        Try
            ' Only column 0, which holds the link cells, opens a vendor.
            If e.ColumnIndex <> 0 Then Exit Sub
            Dim f As Form
            For Each f In Startup.DefInst.MdiChildren
                ' VendorForm is one shared instance, so if it is already open it is only brought
                ' forward and its Tag keeps the earlier vendor's ID.
                If f Is VendorForm.GetInstance() Then
                    MsgBox("Vendor already open.", MsgBoxStyle.Information)
                    f.Show()
                    f.Focus()
                    Exit Sub
                End If
            Next
            VendorForm.GetInstance().Tag = sender.CurrentRow.Tag
            VendorForm.GetInstance().Show()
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


    Private Sub ShowAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllButton.Click
        Try
            ' Passes 0 where the grid link passes a row's ID.
            VendorForm.GetInstance().Tag = 0
            VendorForm.GetInstance().Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        Try
            ' With no current row this throws, and the exception is logged.
            Dim msg As String = "Are you sure you want to delete vendor " + VendorGrid.CurrentRow.Cells(0).Value.ToString + "?"
            If MsgBox(msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Matches by CompanyName, not ID, so every vendor sharing that company name is
                ' deleted. Single quotes are doubled, so O'Neil becomes O''Neil inside the
                ' literal.
                Dim sql As String = "Delete from Vendors where CompanyName='" & VendorGrid.CurrentRow.Cells(0).Value.ToString.Replace("'", "''") & "'"
                OleDbHelper.ExecuteNonQuery(sql)
                LoadVendors()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

End Class
