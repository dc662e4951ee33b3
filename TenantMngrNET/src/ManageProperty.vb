''' <summary>
''' A form shown inside the Startup parent window that lists each row read from the PROPERTY table
''' in TenantGrid, together with how many tenants are linked to it. From the grid it can open
''' EditProperty to edit or add a property, or delete the selected property. LoadTenants goes
''' through the primary reader in AppState. For each property it runs a count query on the secondary
''' reader, which is opened and closed inside the primary loop. Every grid row's Tag holds its
''' PropID as text, which the click and delete handlers read back.
''' </summary>
Public Class ManageProperty

#Region "Constructor"

    Public Sub New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()

    End Sub

#End Region

#Region "Method"

    Private Sub ManageProperty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            Me.Top = 0
            Me.Left = 0
            Call LoadTenants()

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)

        End Try

    End Sub

    Friend Sub LoadTenants()

        Try

            Dim tenantid As Integer
            Dim summary As String = String.Empty
            Dim row As DataGridViewRow
            Dim link As DataGridViewLinkCell
            Dim textCol As DataGridViewTextBoxCell
            ' Clearing first means each call rebuilds the grid rather than appending, so the
            ' reload after a delete shows no duplicates.
            TenantGrid.Rows.Clear()
            Call OleDbHelper.ExecuteReader("select * from PROPERTY")

            ' If the primary reader comes back closed, the grid is left empty.
            If Not AppState.PrimaryReader.IsClosed Then
                While AppState.PrimaryReader.Read
                    row = New DataGridViewRow

                    ' The building name goes in a link cell in column 0, which is the only column
                    ' the content click handler acts on.
                    link = New DataGridViewLinkCell
                    link.Value = AppState.PrimaryReader("BuildingName").ToString
                    row.Cells.Add(link)
                    link = Nothing

                    textCol = New DataGridViewTextBoxCell
                    textCol.Value = AppState.PrimaryReader("BuildingType").ToString
                    row.Cells.Add(textCol)
                    textCol = Nothing

                    textCol = New DataGridViewTextBoxCell
                    textCol.Value = AppState.PrimaryReader("Address").ToString
                    row.Cells.Add(textCol)
                    textCol = Nothing

                    textCol = New DataGridViewTextBoxCell
                    textCol.Value = AppState.PrimaryReader("Type")
                    row.Cells.Add(textCol)
                    textCol = Nothing

                    '******* Count tenant ********
                    tenantid = 0
                    ' The count runs on the secondary reader because the primary reader is still
                    ' in the middle of its loop. It joins TENANT to TenantRight on TenantID for
                    ' this row's PropID, which is joined into the SQL text.
                    Call OleDbHelper.ExecuteSecondaryReader("select count(TENANT.TenantID) as T1 from TENANT,TenantRight where TENANT.TenantID=TenantRight.TenantID and TenantRight.PropID=" & AppState.PrimaryReader("PropID").ToString)
                    If Not AppState.SecondaryReader.IsClosed Then
                        While AppState.SecondaryReader.Read
                            ' The text of T1 is converted implicitly to Integer, so "3" becomes 3.
                            tenantid = AppState.SecondaryReader("T1").ToString
                        End While
                        AppState.SecondaryReader.Close()
                    End If

                    textCol = New DataGridViewTextBoxCell
                    textCol.Value = tenantid.ToString
                    row.Cells.Add(textCol)
                    textCol = Nothing

                    ' The PropID kept here is what the edit link and the delete button use to
                    ' identify the property.
                    row.Tag = AppState.PrimaryReader("PropID").ToString

                    TenantGrid.Rows.Add(row)
                    row = Nothing
                End While
                AppState.PrimaryReader.Close()
            End If


        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)

        End Try
    End Sub

#End Region

#Region "Event"


    Private Sub TenantGrid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TenantGrid.CellContentClick

        Try

            If Not e.ColumnIndex = 0 Then _
                Exit Sub

            'Check open form
            Dim frm As Form
            ' It compares against the backing field m_EditProperty, so the check does not create
            ' an EditProperty instance. An already open editor is brought forward without being
            ' given the new row's Tag.
            For Each frm In Startup.DefInst.MdiChildren
                If frm Is My.Forms.m_EditProperty Then
                    MsgBox("Already Open. ", MsgBoxStyle.Information)
                    frm.Show()
                    frm.Focus()
                    Exit Sub
                End If
            Next
            ' Hands the clicked row's PropID to the editor through its Tag before showing it.
            My.Forms.EditProperty.Tag = sender.CurrentRow.Tag.ToString
            My.Forms.EditProperty.Show()


        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)

        End Try
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        Try
            Startup.DefInst.LoadComboBoxes()
            Me.Close()

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)

        End Try
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click

        Try
            ' Sets Tag to 0 instead of a row's PropID, and shows the editor without checking
            ' whether one is already open.
            My.Forms.EditProperty.Tag = 0
            My.Forms.EditProperty.Show()


        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)

        End Try
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click

        Try
            ' If no row is current, this throws, and the exception is logged by the Catch block.
            Dim Message = "Are you sure you would like to permanently delete this Property (" & TenantGrid.CurrentRow.Cells(0).Value.ToString & ") ?" & vbNewLine & "This will permanently delete this Property and its tenant details," & vbNewLine & "and all associated files, making any future ability to find and restore it irrecoverable."
            If MsgBox(Message, vbQuestion + vbYesNo) = vbYes Then
                ' CInt then CStr turns a Tag of "12" into 12 and back to "12", so a non-numeric
                ' Tag throws before any SQL runs.
                Dim str As String = "Delete * from PROPERTY where PropID=" & CStr(CInt(TenantGrid.CurrentRow.Tag))
                Call OleDbHelper.ExecuteNonQuery(str)
            End If
            ' The grid and the parent's combo boxes are refreshed whether or not the deletion was
            ' confirmed.
            Call LoadTenants()
            Startup.DefInst.LoadComboBoxes()

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)

        End Try

    End Sub
#End Region

End Class
