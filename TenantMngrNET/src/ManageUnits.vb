''' <summary>
''' Lists units in a grid inside the startup MDI parent and lets the user open, add or delete a unit
''' through the shared Unit form. Load places the form and calls LoadUnits, which runs a query
''' through OleDbHelper, walks the shared AppState.PrimaryReader and builds each grid row by hand,
''' keeping UnitCodeNumber in the row Tag. Clicking the first column or the add button hands either
''' that Tag or 0 to Unit.DefInstance.Tag before showing it. Delete runs several DELETE statements
''' keyed on the same Tag and then reloads the grid, and each event handler sends exceptions to
''' ErrorLogger.LogException.
''' </summary>
Public Class ManageUnits
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.MdiParent = Startup.DefInst
        ' The parent is shown after MdiParent is set, so this form opens as a child inside it.
        Startup.DefInst.Show()
    End Sub

    Private Sub ManageUnits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Zero for both puts the form at the top-left corner of the parent's client area.
            Me.Top = 0
            Me.Left = 0
            LoadUnits()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub
    Friend Sub LoadUnits()
        Try
            Dim newRow As DataGridViewRow
            Dim PropertyName As String = String.Empty
            ' Existing rows are cleared first, so calling LoadUnits again after a change does not
            ' duplicate rows.
            UnitGrid.Rows.Clear()
            OleDbHelper.ExecuteReader("SELECT * FROM Properties ORDER BY PropertyStreetName ASC")
            ' If the shared reader came back closed, the loop is skipped and the grid stays empty.
            If Not (AppState.PrimaryReader.IsClosed) Then
                While AppState.PrimaryReader.Read

                    ' The address is the property number and street name joined by a space, for
                    ' example 12 and "High St" give "12 High St".
                    Dim CurrentPropertyName As String = AppState.PrimaryReader.Item("PropertyNumber").ToString + " " + AppState.PrimaryReader.Item("PropertyStreetName").ToString
                    newRow = New DataGridViewRow
                    Dim PropertyNameCell As New DataGridViewLinkCell
                    Dim StreetNameCell As DataGridViewTextBoxCell
                    ' Rows are sorted by street name, so repeats of one address tend to sit
                    ' together; when "12 High St" follows "12 High St" the second link cell is
                    ' left blank and only the first shows the address.
                    If PropertyName = CurrentPropertyName Then
                        PropertyNameCell.Value = String.Empty
                    Else
                        PropertyNameCell.Value = CurrentPropertyName
                    End If
                    PropertyName = CurrentPropertyName
                    ' Five cells are added per row in a fixed order (address link, unit code, date
                    ' in, visit date, damage found), and this order must match the grid's columns.
                    newRow.Cells.Add(PropertyNameCell)
                    PropertyNameCell = Nothing
                    StreetNameCell = New DataGridViewTextBoxCell
                    StreetNameCell.Value = AppState.PrimaryReader.Item("UnitCode")
                    newRow.Cells.Add(StreetNameCell)
                    StreetNameCell = Nothing
                    StreetNameCell = New DataGridViewTextBoxCell

                    ' A null DateIn shows "-", while a null VisitDate below shows an empty string;
                    ' dates are written day first, for example 05/03/2021.
                    If Not (IsDBNull(AppState.PrimaryReader.Item("DateIn"))) Then
                        StreetNameCell.Value = Format(AppState.PrimaryReader.Item("DateIn"), "dd/MM/yyyy")
                    Else
                        StreetNameCell.Value = "-"
                    End If

                    newRow.Cells.Add(StreetNameCell)
                    StreetNameCell = Nothing
                    StreetNameCell = New DataGridViewTextBoxCell

                    If Not (IsDBNull(AppState.PrimaryReader.Item("VisitDate"))) Then
                        StreetNameCell.Value = Format(CDate(AppState.PrimaryReader.Item("VisitDate")), "dd/MM/yyyy")
                    Else
                        StreetNameCell.Value = String.Empty
                    End If
                    newRow.Cells.Add(StreetNameCell)
                    StreetNameCell = Nothing
                    StreetNameCell = New DataGridViewTextBoxCell
                    StreetNameCell.Value = AppState.PrimaryReader.Item("DamageFound")
                    newRow.Cells.Add(StreetNameCell)
                    StreetNameCell = Nothing
                    'unitcodenumber

                    newRow.Tag = AppState.PrimaryReader.Item("UnitCodeNumber")
                    ' The row Tag set just above carries UnitCodeNumber, which the first-column
                    ' click and the delete button read back.
                    UnitGrid.Rows.Add(newRow)
                    newRow = Nothing

                End While

                ' Closing the shared reader after the loop leaves it free for the next query that
                ' uses it.
                AppState.PrimaryReader.Close()
            End If


        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try


    End Sub

    Private Sub UnitGrid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UnitGrid.CellContentClick
        Try

            ' Only clicks in the first column, the link cell, open a unit.
            If e.ColumnIndex <> 0 Then Exit Sub
            Dim f As Form
            ' Unit is one shared instance, so if it is already an open child it is brought forward
            ' and its Tag is left unchanged.
            For Each f In Startup.DefInst.MdiChildren
                If f Is Unit.DefInstance Then
                    MsgBox("Please Close The Unit Window First", MsgBoxStyle.Information)
                    f.Show()
                    f.Focus()
                    Exit Sub
                End If
            Next
            ' The sender is the grid, and its current row's UnitCodeNumber is passed to the Unit
            ' form through its Tag.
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

    Private Sub addButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addButton.Click
        Try

            ' Adding is blocked when PageSize is nonzero and at least the row count; with PageSize
            ' 20 and 15 rows the message appears, and with PageSize 0 the add always proceeds.
            If Not (AppState.PageSize = 0) And AppState.PageSize >= UnitGrid.Rows.Count Then

                MsgBox("All Visits Have Been Displayed For The Total Number Of Records")
                Exit Sub
            End If
            ' A Tag of 0 is passed here in place of a row's UnitCodeNumber.
            Unit.DefInstance.Tag = 0
            Unit.DefInstance.Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try


    End Sub

    Private Sub deleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButton.Click
        Try
            ' Cells(1) is the unit code column; with no current row the resulting exception goes
            ' to the logger.
            Dim boxText As String = "Do You Wish To Delete Unit  with Code: " + UnitGrid.CurrentRow.Cells(1).Value.ToString + " ?"
            If MsgBox(boxText, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim queryString As String = "DELETE Units.*" & _
", Visits.*, HistoryMonitoring.*, DamagePictures.*" & _
" FROM ((Properties INNER JOIN Units ON Properties.PropertyNumber = Units.PropertyNumber) INNER JOIN Visits ON (Units.unitcodenumber = Visits.unitcodenumber) AND (Units.PropertyNumber = Visits.PropertyNumber)) INNER JOIN HistoryMonitoring ON Visits.VisitID = HistoryMonitoring.VisitID INNER JOIN DamagePictures ON HistoryMonitoring.HistoryID = DamagePictures.HistoryID" & _
" WHERE Units.unitcodenumber = " & CType(UnitGrid.CurrentRow.Tag, Integer)
                ' The joined delete runs first, then single-table deletes on Units, Visits,
                ' HistoryMonitoring and DamagePictures, each filtered by the same UnitCodeNumber.
                OleDbHelper.ExecuteNonQuery(queryString)
                queryString = "DELETE * FROM Units WHERE unitcodenumber = " & CType(UnitGrid.CurrentRow.Tag, Integer)
                OleDbHelper.ExecuteNonQuery(queryString)
                queryString = "DELETE * FROM Visits WHERE unitcodenumber = " & CType(UnitGrid.CurrentRow.Tag, Integer)
                OleDbHelper.ExecuteNonQuery(queryString)
                queryString = "DELETE * FROM HistoryMonitoring WHERE unitcodenumber = " & CType(UnitGrid.CurrentRow.Tag, Integer)
                OleDbHelper.ExecuteNonQuery(queryString)
                queryString = "DELETE * FROM DamagePictures WHERE unitcodenumber = " & CType(UnitGrid.CurrentRow.Tag, Integer)
                OleDbHelper.ExecuteNonQuery(queryString)
            End If
            ' The grid reloads whether the user answered Yes or No.
            LoadUnits()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub
End Class
