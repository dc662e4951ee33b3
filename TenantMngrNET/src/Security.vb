''' <summary>
''' Maintains the user accounts in security_tbl through an MDI child form. Load_Security fills two
''' parallel list boxes: ListBox1 holds "firstname - surname" and ListBox2 holds system_id at the
''' same index. A mouse-up on ListBox1 stores the matching id in m_userSysId and pops up the shared
''' "Tools" context menu. LoadRecordForEdit, DeleteRecord and ExecuteUpdate act on that stored id.
''' In edit mode, modules are moved between ListBox3 (available) and ListBox4 (granted), and Save
''' writes the fields and the encrypted comma-terminated module list back through ValidateFields.
''' </summary>
Public Class Security

#Region "Variable Declarations"
    Private Shared _DefInstance As Security
    ''' <summary>
    ''' Set to True only while DefInstance is constructing a new form.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As Boolean
    Private m_userSysId As Long
    Private m_userSelId As Long
    ''' <summary>
    ''' True while a record is loaded for editing; it decides whether Close_Button cancels the edit
    ''' or closes the form.
    ''' </summary>
    Private _ToolsModifyAddMode As Boolean = False
#End Region

#Region "Properties"
    Public Shared Property DefInstance() As Security
        Get
            ' A disposed form cannot be shown again, so a closed instance is replaced just like a
            ' missing one.
            If _DefInstance Is Nothing OrElse _DefInstance.IsDisposed Then
                m_vb6FormDefInstance = True
                _DefInstance = New Security
                m_vb6FormDefInstance = False
            End If
            Return _DefInstance
        End Get
        Set(ByVal value As Security)
            _DefInstance = value
        End Set
    End Property
#End Region

#Region "Methods"
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The form always opens as a child of the startup MDI form, and that parent is shown so
        ' the child is visible.
        MdiParent = Startup.DefInst
        Startup.DefInst.Show()

        'Add any initialization after the InitializeComponent() call
    End Sub
#End Region

#Region "Event Handlers"

    Private Sub Security_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Pins the child to the top-left corner of the MDI client area.
            Me.Top = 0
            Me.Left = 0

            Load_Security()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads every user. ListBox1 and ListBox2 must stay index-aligned, because the mouse-up
    ''' handler reads the id from ListBox2 at the position selected in ListBox1.
    ''' </summary>
    Private Sub Load_Security()
        Try
            ' Also resets m_userSysId to 0 and m_userSelId to -1, so no stale selection survives a
            ' reload.
            Clear_Fields()
            Me.ListBox1.Items.Clear()
            Me.ListBox2.Items.Clear()
            OleDbHelper.ExecuteReader("SELECT system_id,firstname,surname,username from security_tbl")
            ' The helper leaves its result in the shared AppState.PrimaryReader; a closed reader
            ' means there are no rows to read.
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read
                    Dim tmpstring As String = AppState.PrimaryReader.Item("firstname").ToString & " - " & AppState.PrimaryReader.Item("surname").ToString
                    Me.ListBox1.Items.Add(tmpstring)
                    tmpstring = AppState.PrimaryReader.Item("system_id").ToString
                    Me.ListBox2.Items.Add(tmpstring)
                Loop
                ' The shared reader is closed here so the next query through OleDbHelper can reuse
                ' it.
                AppState.PrimaryReader.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ListBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseUp
        Try
            Dim tmp As Integer = 0
            ' Scans for the selected index. When nothing is selected (SelectedIndex -1), no index
            ' matches and the previous m_userSysId is kept.
            For tmp = 0 To ListBox1.Items.Count - 1
                If Me.ListBox1.SelectedIndex = tmp Then
                    m_userSysId = CLng(Me.ListBox2.Items(tmp))
                    m_userSelId = tmp
                End If
            Next

            Me.EditContextMenu()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Public Sub EditContextMenu()
        Try
            ' Uses the context menu defined on the startup form's bar manager rather than a menu
            ' owned by this form.
            Dim editMenu As DevComponents.DotNetBar.ButtonItem = CType(Startup.DefInst.DotNetBarManager1.ContextMenus("Tools"), DevComponents.DotNetBar.ButtonItem)
            ' The menu is reset to not displayed before PopupMenu shows it at the current cursor
            ' position.
            editMenu.Displayed = False
            editMenu.PopupMenu(Control.MousePosition)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves edit mode: hides Save, restores the Close caption, empties the inputs and rebuilds
    ''' the full available-module list.
    ''' </summary>
    Private Sub Clear_Fields()
        Try
            Me.Save_Button.Visible = False
            Me.Close_Button.Text = "Close"
            _ToolsModifyAddMode = False

            m_userSysId = 0
            m_userSelId = -1

            Me.firstName.Text = String.Empty
            Me.lastName.Text = String.Empty
            Me.userName.Text = String.Empty
            Me.password.Text = String.Empty

            Clear_Listboxes()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Enters edit mode for the user in m_userSysId. If several rows match, the last row's values
    ''' stay in the fields; if none match, the fields stay empty and every module stays available.
    ''' </summary>
    Friend Sub LoadRecordForEdit()
        Try

            Dim tmp As Integer
            Dim tmpModuleList As String = String.Empty

            Me.Save_Button.Visible = True
            Me.Close_Button.Text = "Cancel"
            _ToolsModifyAddMode = True


            Me.firstName.Text = String.Empty
            Me.lastName.Text = String.Empty
            Me.userName.Text = String.Empty
            Me.password.Text = String.Empty

            Clear_Listboxes()

            OleDbHelper.ExecuteReader("select * from security_tbl where system_id = " & CStr(Me.m_userSysId))

            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read
                    Me.firstName.Text = AppState.PrimaryReader.Item("firstname").ToString
                    Me.lastName.Text = AppState.PrimaryReader.Item("surname").ToString
                    Me.userName.Text = AppState.PrimaryReader.Item("username").ToString
                    ' The password and modulelist columns are stored Triple-DES encrypted and are
                    ' decrypted for display.
                    Me.password.Text = StringEncryptor.DecryptTripleDes(AppState.PrimaryReader.Item("password").ToString)
                    tmpModuleList = StringEncryptor.DecryptTripleDes(AppState.PrimaryReader.Item("modulelist").ToString)
                Loop
                AppState.PrimaryReader.Close()
            End If

            ' Runs backwards because RemoveAt shifts the later items down one index.
            For tmp = ListBox3.Items.Count - 1 To 0 Step -1
                ' A leading comma is added so each entry is enclosed in commas. For example, the
                ' list "tools_newtenantbenef," becomes ",tools_newtenantbenef,", which does not
                ' contain ",tools_newtenant,", so similar names do not match. The comparison
                ' ignores case.
                If InStr(1, "," & tmpModuleList, "," & ListBox3.Items(tmp).ToString & ",", CompareMethod.Text) > 0 Then
                    Me.ListBox4.Items.Add(ListBox3.Items(tmp))
                    ListBox3.Items.RemoveAt(tmp)
                End If
            Next
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Friend Sub DeleteRecord()
        Try
            ' Nothing is deleted unless the user answers Yes.
            If MsgBox("Do you really Want to Delete?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                ' Deletes by the id stored at the last ListBox1 mouse-up; after Clear_Fields that
                ' id is 0.
                Dim sSql As String = "DELETE from security_tbl where system_id = " & CStr(Me.m_userSysId)
                OleDbHelper.ExecuteNonQuery(sSql)
                Clear_Fields()
                Load_Security()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Friend Sub ExecuteUpdate()
        Try
            ' Single quotes in the encrypted text are doubled so the value can sit inside a quoted
            ' SQL literal.
            Dim tmppassword As String = StringEncryptor.EncryptTripleDes("password").Replace("'", "''")
            ' The statement is built from two resolved string fragments placed around the
            ' encrypted value.
            Dim sSql As String = StringResolver.GetString(-780212850) & tmppassword & StringResolver.GetString(-780212982)

            OleDbHelper.ExecuteNonQuery(sSql)

            ' Resets the form and reloads the list so it shows the state after the update.
            Me.Clear_Fields()
            Me.Load_Security()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the fixed set of module names as available and empties the granted list. This is
    ''' the starting point that LoadRecordForEdit moves granted modules out of.
    ''' </summary>
    Private Sub Clear_Listboxes()
        Try
            Me.ListBox3.Items.Clear()
            Me.ListBox4.Items.Clear()
            Me.ListBox3.Items.Add("tools_newtenant")
            Me.ListBox3.Items.Add("tools_modifytenant")
            Me.ListBox3.Items.Add("tools_newcharalias")
            Me.ListBox3.Items.Add("tools_modifycharalias")
            Me.ListBox3.Items.Add("tools_newpropertytypes")
            Me.ListBox3.Items.Add("tools_modifypropertytypes")
            Me.ListBox3.Items.Add("tools_newowners")
            Me.ListBox3.Items.Add("tools_modifyowners")
            Me.ListBox3.Items.Add("tools_newlocations")
            Me.ListBox3.Items.Add("tools_modifylocations")
            Me.ListBox3.Items.Add("tools_newtenantbenef")
            Me.ListBox3.Items.Add("tools_modifytenantbenef")
            Me.ListBox3.Items.Add("tools_newproperty")
            Me.ListBox3.Items.Add("tools_modifyproperty")
            Me.ListBox3.Items.Add("tools_newlease")
            Me.ListBox3.Items.Add("tools_modifylease")
            Me.ListBox3.Items.Add("tools_newrentpayment")
            Me.ListBox3.Items.Add("tools_modifyrentpayment")
            Me.ListBox3.Items.Add("tools_newrentapprox")
            Me.ListBox3.Items.Add("tools_modifyrentapprox")
            Me.ListBox3.Items.Add("tools_genapprox")
            Me.ListBox3.Items.Add("tools_newusers")
            Me.ListBox3.Items.Add("tools_modifyusers")
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub MyXPButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyXPButton2.Click
        Try
            ' Moves every granted module back to available. Because the loop runs backwards, they
            ' are appended in reverse order.
            For tmp As Integer = Me.ListBox4.Items.Count - 1 To 0 Step -1
                Me.ListBox3.Items.Add(ListBox4.Items(tmp))
                ListBox4.Items.RemoveAt(tmp)
            Next
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub MyXPButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyXPButton1.Click
        Try
            ' Grants every module by moving all of ListBox3 into ListBox4, iterating backwards so
            ' RemoveAt does not skip items.
            For tmp As Integer = Me.ListBox3.Items.Count - 1 To 0 Step -1
                Me.ListBox4.Items.Add(ListBox3.Items(tmp))
                ListBox3.Items.RemoveAt(tmp)
            Next
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Besides checking the input, this builds and runs the UPDATE for m_userSysId. It returns True
    ''' only when the statement ran and did not report -1.
    ''' </summary>
    Private Function ValidateFields() As Boolean
        Try
            ' Values consisting only of spaces count as empty, so nothing is written for them.
            If Trim(Me.userName.Text) = String.Empty Or Trim(Me.password.Text) = String.Empty Then
                MsgBox("Username and Password cannot be empty strings.", MsgBoxStyle.Exclamation)
                Return False
            End If

            Dim upassword As String = Me.password.Text
            Dim tmplist As String = String.Empty
            upassword = StringEncryptor.EncryptTripleDes(upassword).Replace("'", "''")

            For tmp As Integer = 0 To Me.ListBox4.Items.Count - 1

                ' Each name is followed by a comma, e.g. "tools_newlease,tools_genapprox,".
                ' LoadRecordForEdit's matching depends on this trailing comma.
                tmplist = tmplist & Me.ListBox4.Items(tmp).ToString & ","
            Next

            tmplist = StringEncryptor.EncryptTripleDes(tmplist).Replace("'", "''")

            Dim sSql As String = "UPDATE security_tbl SET "
            ' Every text value has its single quotes doubled before it is placed between quotes in
            ' the SQL.
            sSql = sSql & "firstname = '" & Me.firstName.Text.Replace("'", "''") & "'"
            sSql = sSql & ", surname= '" & Me.lastName.Text.Replace("'", "''") & "'"
            sSql = sSql & ", username = '" & Me.userName.Text.Replace("'", "''") & "'"
            sSql = sSql & ", password = '" & upassword & "'"
            sSql = sSql & ", modulelist='" & tmplist & "'"
            sSql = sSql & " WHERE system_id = " & Me.m_userSysId


            If OleDbHelper.ExecuteNonQuery(sSql) = -1 Then Return False

            ' Reloading also runs Clear_Fields, so a successful update leaves edit mode.
            Load_Security()

            Return True
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            Return False
        End Try
    End Function

    Private Sub Save_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Button.Click
        Try
            ' On failure the fields stay as entered, so the user can correct them and save again.
            If ValidateFields() = True Then
                Clear_Fields()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Try
            ' While editing, this button acts as "Cancel" and only clears the fields after a Yes
            ' answer; outside edit mode it closes the form.
            If _ToolsModifyAddMode = True Then
                If MsgBox("clear fields?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    Clear_Fields()
                End If
            Else
                Me.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    Private Sub ListBox3_DoubleClick2(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox3.DoubleClick
        Try
            ' Moves the double-clicked module to the granted list. If nothing is selected, the
            ' call fails and the Catch logs it.
            Me.ListBox4.Items.Add(Me.ListBox3.SelectedItem)
            Me.ListBox3.Items.RemoveAt(Me.ListBox3.SelectedIndex)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ListBox4_DoubleClick2(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox4.DoubleClick
        Try
            ' Mirror of the handler above: moves a granted module back to the available list.
            Me.ListBox3.Items.Add(Me.ListBox4.SelectedItem)
            Me.ListBox4.Items.RemoveAt(Me.ListBox4.SelectedIndex)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#End Region

End Class
