''' <summary>
''' Shows the credit records of one rental unit and lets the user add, edit and delete them, as an
''' MDI child of the Startup form. Choosing a property fills the unit list. Choosing a unit loads
''' its monthly rent and its credit list, and a mouse release on that list opens a shared context
''' menu whose row entries depend on whether a row is selected. Hidden combo boxes ComboBox2 and
''' ComboBox1 hold the company code and the unit ID that the queries use, each at the same index as
''' the matching PropertyBox or UnitNumber entry. Every query runs through OleDbHelper and reads its
''' rows from the shared AppState.PrimaryReader, which each method closes after its read loop.
''' EditMode, CurrentRecID and ListIndex carry the selection and the edit state between the
''' handlers.
''' </summary>
Public Class MonthlyCredit
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Form instance handed out by DefInstance; it is replaced with a new form once the old one has
    ''' been disposed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As MonthlyCredit
    Private Shared m_InitializingDefInstance As Boolean

    Private LoadFlag As Boolean
    Private EditMode As Boolean = False
    ''' <summary>
    ''' ID of the credit row picked in ListView1, taken from that item's Tag; 0 when no row is
    ''' picked.
    ''' </summary>
    Private CurrentRecID As Long
    ''' <summary>
    ''' Position of that row in ListView1, or -1 when none is picked; EditContextMenu and
    ''' DeleteRecord read it.
    ''' </summary>
    Private ListIndex As Integer

    ''' <summary>
    ''' Makes the form an MDI child of Startup.DefInst and shows that parent, so creating this form
    ''' also brings up the main window.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

    Public Shared Property DefInstance() As MonthlyCredit
        Get
            ' Builds the form on first use and again after it has been closed and disposed, so
            ' callers always get a live instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New MonthlyCredit()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As MonthlyCredit)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub MonthlyCredit_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Try
            Me.Left = 0
            Me.Top = 0
            LoadFlag = False
            ' If exactly one property exists, this selects it, which fires
            ' PropertyBox_SelectedIndexChanged and fills the unit lists before the form appears.
            FillPropertyBox()
            ' Both pickers start at today until a record is loaded.
            ' (set as values: a picker may refuse the text of a date with its time).
            StartDate.Value = Now
            EndDate.Value = Now
            If AppState.IsEnabled Then
                BalloonTip1.Enabled = True
            Else
                BalloonTip1.Enabled = False
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub UnitNumber_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitNumber.SelectedIndexChanged

        Try
            ' Clearing the unit list sets the index to -1, and then there is no unit ID to look
            ' up.
            If UnitNumber.SelectedIndex = -1 Then Exit Sub
            ' The unit ID comes from ComboBox1 at the same index as the visible unit entry.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780238376) & ComboBox1.Items(UnitNumber.SelectedIndex).ToString)
            If AppState.PrimaryReader.IsClosed = False Then
                ' If several rows come back, the last row's rent stays shown; a rent of 1234.5 is
                ' shown as 1,234.50.
                Do While AppState.PrimaryReader.Read()
                    MonthlyRent.Text = Format(AppState.PrimaryReader("MRent"), "#,##0.00")
                Loop
                AppState.PrimaryReader.Close()
            End If
            ' Runs only after the shared reader has been closed, because it issues the next query.
            UnitNumberchange()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    Private Sub ListView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseUp

        Dim A As Integer
        Try
            If Me.ListView1.Items.Count > 0 Then

                ' When several items are selected, the last one in list order wins.
                For A = 0 To (Me.ListView1.Items.Count - 1)
                    If (Me.ListView1.Items(A).Selected = True) Then

                        Me.CurrentRecID = Me.ListView1.Items(A).Tag
                        ListIndex = A

                    End If
                Next A

            Else

                CurrentRecID = 0
                ListIndex = -1

            End If

            ' Runs on every mouse release, so the menu also pops up when no row is selected, just
            ' with the two row entries hidden.
            EditContextMenu()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub UnitNumberchange()

        Try
            Dim sqltext As String
            ' Resets the form to browse mode and drops any edit in progress before the list is
            ' rebuilt.
            Save_Button.Visible = False
            Close_Button.Text = StringResolver.GetString(-780211646)
            EditMode = False
            CurrentRecID = 0
            ListIndex = -1
            ListView1.Items.Clear()

            ' With no unit selected, Items(-1) throws; the catch logs it, and the list stays
            ' cleared.
            sqltext = StringResolver.GetString(-780238450) & Me.ComboBox1.Items(Me.UnitNumber.SelectedIndex).ToString & StringResolver.GetString(-780238401)
            OleDbHelper.ExecuteReader(sqltext)
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read()
                    Dim oleSubItem As New System.Windows.Forms.ListViewItem
                    oleSubItem.Text = AppState.PrimaryReader("CreditName").ToString
                    oleSubItem.SubItems.Add(Format(AppState.PrimaryReader("Amt"), "#,##0.00"))
                    ' The row ID travels in Tag, so ListView1_MouseUp can recover CurrentRecID for
                    ' the selected row.
                    oleSubItem.Tag = AppState.PrimaryReader("ID")
                    ListView1.Items.Add(oleSubItem)
                    oleSubItem = Nothing
                Loop
                AppState.PrimaryReader.Close()
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    Public Sub EditContextMenu()

        Dim menu As DevComponents.DotNetBar.ButtonItem

        Try

            menu = CType(Startup.DefInst.DotNetBarManager1.ContextMenus(StringResolver.GetString(-780238512)), DevComponents.DotNetBar.ButtonItem)

            ' The menu is marked as not displayed before it is popped up again at the current
            ' mouse position.
            menu.Displayed = False

            ' An empty click gives ListIndex -1, and then both row-specific entries are hidden.
            If ListIndex = -1 Then
                menu.SubItems(StringResolver.GetString(-780215997)).Visible = False
                menu.SubItems(StringResolver.GetString(-780215969)).Visible = False
            Else
                menu.SubItems(StringResolver.GetString(-780215997)).Visible = True
                menu.SubItems(StringResolver.GetString(-780215969)).Visible = True
            End If

            menu.PopupMenu(System.Windows.Forms.Control.MousePosition)

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Friend Sub SaveNewRecord()

        Dim sqltext As String
        Try

            ' Without a selected unit, there is no ID to attach the new row to.
            If UnitNumber.SelectedIndex = -1 Then
                MsgBox("Please select IDNum.", MsgBoxStyle.OkOnly)
            Else
                ' Both timestamps are the current time turned into text by CStr, so their text
                ' follows the machine's date settings; the list is reloaded afterwards to show the
                ' new row.
                sqltext = StringResolver.GetString(-780238575) & ComboBox1.Items(UnitNumber.SelectedIndex).ToString & StringResolver.GetString(-780237159) & CStr(Now) & StringResolver.GetString(-780209602) & CStr(Now) & StringResolver.GetString(-780237242)
                OleDbHelper.ExecuteNonQuery(sqltext)
                UnitNumberchange()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Switches to edit mode and fills the detail fields from the row with CurrentRecID; if the
    ''' query returns no row, the fields keep their old contents, but edit mode is still on.
    ''' </summary>
    Friend Sub EditRecord()
        Try
            Save_Button.Visible = True
            Close_Button.Text = StringResolver.GetString(-780210590)
            EditMode = True
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780237236) & CurrentRecID)
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read()
                    CreditName.Text = AppState.PrimaryReader("CreditName").ToString
                    TypeTenant.Text = AppState.PrimaryReader("TypeTenant").ToString
                    FirstName.Text = AppState.PrimaryReader("FirstName").ToString
                    LastName.Text = AppState.PrimaryReader("LastName").ToString
                    CreditAmt.Text = Format(AppState.PrimaryReader("Amt"), "#,##0.00")
                    StartDate.Text = Format(AppState.PrimaryReader("StartDate"), "MM/dd/yyyy")
                    EndDate.Text = Format(AppState.PrimaryReader("EndDate"), "MM/dd/yyyy")
                Loop
                AppState.PrimaryReader.Close()
            End If


        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Friend Sub DeleteRecord()

        Dim sqltext As String
        Try
            ' ListIndex must point at the row being deleted; at -1, Items(-1) throws, and the
            ' catch logs it without deleting or reloading.
            If MsgBox("Are sure you want to delete " & ListView1.Items(ListIndex).Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                sqltext = "DELETE FROM  MRentTbl  WHERE ID = " & CurrentRecID
                OleDbHelper.ExecuteNonQuery(sqltext)

            End If
            ' Reloads the list whether or not the user confirmed, which also resets ListIndex and
            ' CurrentRecID.
            UnitNumberchange()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Try
            ' In edit mode, the button cancels the edit instead of closing the form; answering No
            ' leaves everything as it was.
            If EditMode = True Then
                If MsgBox("Stop editing this record?", Microsoft.VisualBasic.MsgBoxStyle.Question + Microsoft.VisualBasic.MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Save_Button.Visible = False
                    Close_Button.Text = StringResolver.GetString(-780211646)
                    EditMode = False
                    CurrentRecID = 0
                    CreditName.Text = String.Empty
                    FirstName.Text = String.Empty
                    LastName.Text = String.Empty
                    TypeTenant.Text = String.Empty
                    CreditAmt.Text = String.Empty
                    MonthlyRent.Text = String.Empty
                    StartDate.Text = String.Empty
                    EndDate.Text = String.Empty
                    ListIndex = -1
                Else
                    Exit Sub
                End If
            Else
                Me.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    Private Sub Save_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Button.Click

        Try
            Dim result As Boolean

            result = updateCredit()
            If result = True Then
                ' Reloading also leaves edit mode, because UnitNumberchange hides Save_Button and
                ' clears EditMode; the detail fields keep the saved text.
                UnitNumberchange()
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Function updateCredit() As Boolean

        Dim sqltext As String

        Try
            ' A blank or space-only name stops the save before any SQL is built.
            If Trim(Me.CreditName.Text) = String.Empty Then
                MsgBox(StringResolver.GetString(-780207206), MsgBoxStyle.Exclamation)
                updateCredit = False
                Exit Function
            End If

            sqltext = StringResolver.GetString(-780236884)
            ' Doubling the apostrophes keeps each quoted value intact; O'Neil is sent as O''Neil.
            sqltext += StringResolver.GetString(-780236977) & Me.CreditName.Text.Replace("'", "''") & StringResolver.GetString(-780210415)
            sqltext += StringResolver.GetString(-780236968) & Me.FirstName.Text.Replace("'", "''") & StringResolver.GetString(-780210415)
            sqltext += StringResolver.GetString(-780207326) & Me.LastName.Text.Replace("'", "''") & StringResolver.GetString(-780210415)
            sqltext += StringResolver.GetString(-780236942) & Me.TypeTenant.Text.Replace("'", "''") & StringResolver.GetString(-780210415)
            ' With no unit selected, Items(-1) throws, and the catch returns False.
            sqltext += StringResolver.GetString(-780237043) & Me.ComboBox1.Items(Me.UnitNumber.SelectedIndex).ToString
            ' CDbl throws on empty or non-numeric amount text; the catch then logs it and returns
            ' False, so nothing is sent.
            sqltext += StringResolver.GetString(-780237029) & Format(CDbl(CreditAmt.Text), StringResolver.GetString(-780237015))
            sqltext += StringResolver.GetString(-780237627) & Me.StartDate.Text & StringResolver.GetString(-780210415)
            sqltext += StringResolver.GetString(-780237601) & Me.EndDate.Text & StringResolver.GetString(-780210415)
            sqltext += StringResolver.GetString(-780237589) & Me.StartDate.Text & StringResolver.GetString(-780210415)
            ' The update targets only the row that EditRecord loaded, through CurrentRecID.
            sqltext += StringResolver.GetString(-780237682) & Me.CurrentRecID

            ' A result of -1 from the helper counts as failure, so the caller does not reload the
            ' list.
            If OleDbHelper.ExecuteNonQuery(sqltext) = -1 Then

                updateCredit = False
                Exit Function

            End If

            updateCredit = True

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            updateCredit = False
        End Try
    End Function

    Private Sub PropertyBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyBox.SelectedIndexChanged

        Try
            ' With no property selected, both unit lists are emptied together, so their indexes
            ' stay paired.
            If PropertyBox.SelectedIndex <> -1 Then
                UnitNbFill()
            Else
                UnitNumber.Items.Clear()
                ComboBox1.Items.Clear()
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub FillPropertyBox()

        Try
            ' PropertyBox shows the names and ComboBox2 holds the company codes; both are filled
            ' row by row so the same index matches in each.
            PropertyBox.Items.Clear()
            ComboBox2.Items.Clear()
            OleDbHelper.ExecuteReader("SELECT * FROM Propertytbl")
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read()
                    PropertyBox.Items.Add(AppState.PrimaryReader("Pname").ToString)
                    ComboBox2.Items.Add(AppState.PrimaryReader("CompanyCode").ToString)
                Loop
                AppState.PrimaryReader.Close()
            End If

            ' With zero or several properties, the user picks one; only a single property is
            ' selected automatically.
            If PropertyBox.Items.Count = 1 Then
                PropertyBox.SelectedIndex = 0
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    Private Sub UnitNbFill()
        Try
            UnitNumber.Items.Clear()
            ComboBox1.Items.Clear()

            ' Filters by the company code stored in ComboBox2 at the selected property's index,
            ' not by the displayed name.
            OleDbHelper.ExecuteReader("SELECT * FROM Unittbl WHERE PropertyName = '" & ComboBox2.Items(PropertyBox.SelectedIndex).ToString & "' ORDER BY UnitNum, Unit")
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read()
                    Dim S As String
                    ' Shows each unit as "UnitNum - Unit", so 12 and B give "12 - B", while the
                    ' unit's ID goes to ComboBox1 at the same index.
                    S = AppState.PrimaryReader("UnitNum").ToString & " - " & AppState.PrimaryReader("Unit").ToString
                    UnitNumber.Items.Add(S)
                    ComboBox1.Items.Add(AppState.PrimaryReader("ID"))
                Loop
                AppState.PrimaryReader.Close()
            End If


        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

End Class
