' Saves the occupant edit form to the database through OleDbHelper, either inserting a new
' occupant or updating the row in RecordId, with OnSaveClick choosing the path from the form's
' Tag. Each save builds SQL text from control values, doubling single quotes in text fields. It
' then runs statements in a fixed order: the Occupants fields, the DataComplete flags, a new
' OccupProfile row, and the Xref rows rebuilt from GetListView2. Lookups read results through the
' shared AppState.PrimaryReader, which each loop closes before the next statement runs. The rest
' of the file fills the drop-downs, confirms closing, and dates the notes.
Imports DordeTia
Imports DevComponents.DotNetBar
Imports XPCommonControls
Partial Public Class EditOccup
    Inherits System.Windows.Forms.Form


    'adds a new occupant for the selected tenant
    Private Function SaveNewOccupant() As Boolean
        ' Stays 0 if the lookup below finds no row, and every later statement is then keyed on
        ' RowNum 0.
        Dim OccupRowNum As Integer
        Dim i As Integer
        Dim sql As String
        Dim now_date As DateTime
        Try
            ' Captured once, so OccupDateAdded gets a single instant; it is concatenated as text
            ' using the current culture's date format.
            now_date = Now
            ' Or evaluates every operand, so GetSsn() is called even when a name is blank. A name
            ' or GetSsn text that is blank or only whitespace stops the save before any database
            ' write.
            If Trim(FirstName.Text) = vbNullString Or Trim(LastName.Text) = vbNullString _
            Or Trim(GetSsn().Text) = vbNullString Then
                MsgBox("Need to select tenant, first name, and last name", MsgBoxStyle.Exclamation)
                Return False
            End If

            'add the occupant record
            sql = "Insert Into Occupants (TenName, OccupFirstName, OccupLastName, OccupDateAdded) Values ('" & _
            GetSsn().Text.Replace("'", "''") & "', '" & FirstName.Text.Replace("'", "''") & "', '" & _
            LastName.Text.Replace("'", "''") & "', '" & _
            now_date & "')"
            ' Only the identifying columns are inserted here; every other field is filled by the
            ' Update that follows, keyed on the row number found next.
            OleDbHelper.ExecuteNonQuery(sql)

            'find the occup number
            OleDbHelper.ExecuteReader("Select RowNum From Occupants Where TenName = '" & GetSsn().Text.Replace("'", "''") & "' " & _
            "And OccupFirstName = '" & FirstName.Text.Replace("'", "''") & "' " & _
            "And OccupLastName = '" & LastName.Text.Replace("'", "''") & "'")
            ' The lookup matches on TenName and both names, not on the date. If several rows
            ' match, the loop keeps the RowNum of the last row read, and with no Order By that row
            ' is chosen by the database.
            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read
                    OccupRowNum = CInt(AppState.PrimaryReader("RowNum"))
                Loop
                AppState.PrimaryReader.Close()
            End If

            ' One Update carries all address, contact, employer and misc fields; text such as
            ' O'Neil is written as O''Neil inside the quotes.
            sql = "Update Occupants Set "

            'alt addr
            sql = sql & _
            "OccupAddr = '" & AltAddr1.Text.Replace("'", "''") & "'"
            ' SelectedIndex -1 means no state is chosen and stores Null. Otherwise the item at the
            ' same index in GetStateCodes() is written unquoted, so both lists must keep the same
            ' order and length.
            If GetStateCombo().SelectedIndex = -1 Then
                sql = sql & _
                ", OccupAddrSt = Null"
            Else
                sql = sql & _
                ", OccupAddrSt = " & GetStateCodes().Items(GetStateCombo().SelectedIndex).ToString
            End If
            ' The occupant is marked complete in this same statement; the catch block sets it back
            ' to 0 if a later step throws.
            sql = sql & _
            ", OccupDataComplete = 1"

            sql = sql & _
            ", OccupAddr2 = '" & AltAddr2.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupCity = '" & AltCity.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupAddrCountry = '" & GetComboBox1().Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupAddrZip = '" & AltZip.Text.Replace("'", "''") & "'"

            'contact info
            sql = sql & _
            ", OccupHmPhone = '" & GetHomePhone().Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupWkPhone = '" & GetCellPhone().Text.Replace("'", "''") & "'"

            'emp info
            sql = sql & _
            ", OccupEmpName = '" & EmpCompany.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupEmpAddr = '" & EmpAddr1.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupEmpCity = '" & EmpCity.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupEmpCountry = '" & GetEmpState().Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupEmpZip = '" & EmpZip.Text.Replace("'", "''") & "'"

            'misc info
            sql = sql & _
            ", OccupAuto1 = '" & Auto1.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupAuto2 = '" & Auto2.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupLicense1 = '" & License1.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupLicense2 = '" & License2.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupDrvLic = '" & DriverLic.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupNotes = '" & Notes.Text.Replace("'", "''") & "'"

            sql = sql & _
            " Where RowNum = " & OccupRowNum
            ' A -1 result is taken as failure; it is logged with the row number, and the method
            ' returns without running the later steps.
            If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                'note problem and exit
                sql = "Error updating adult, occup row#: " & OccupRowNum
                ErrorLogger.LogException(New Exception(sql), True)
                Return False
            End If

            ' The tenant is reached through the occupant's TenRowNum column by a subquery, so no
            ' separate lookup is needed; the result is not checked.
            sql = "Update Tenants Set DataComplete = 1 Where RowNum = (Select TenRowNum From Occupants Where RowNum = " & OccupRowNum & ")"
            OleDbHelper.ExecuteNonQuery(sql)

            'update occupant details
            sql = "Update Occupants Set "
            ' This clause is always present and has no leading comma, so each optional clause
            ' below can begin with one.
            sql = sql & _
            "OccupSSN = '" & GetIdNumber().Text.Replace("'", "''") & "' "
            ' A date column is only set when IsDate accepts the picker's text, and otherwise keeps
            ' its stored value. The text is written as-is, so the database must parse it.
            If IsDate(GetDateTimePicker1().Text) Then
                sql = sql & _
                ", OccupBirthdate = '" & GetDateTimePicker1().Text & "'"
            End If
            If IsDate(GetDateTimePicker5().Text) Then
                sql = sql & _
                ", OccupLeaseSignDate = '" & GetDateTimePicker5().Text & "'"
            End If
            sql = sql & _
            ", OccupSex = '" & GetTextBox2().Text.Replace("'", "''") & "' "
            If IsDate(GetDateTimePicker4().Text) Then
                sql = sql & _
                ", OccupMoveInDate = '" & GetDateTimePicker4().Text & "'"
            End If
            If IsDate(GetDateTimePicker3().Text) Then
                sql = sql & _
                ", OccupMoveOutDate = '" & GetDateTimePicker3().Text & "'"
            End If
            ' With no referral selected, Null is stored. Otherwise the choice's index is stored.
            If GetComboBox11().SelectedIndex = -1 Then
                sql = sql & _
                ", OccupReferal = Null"
            Else
                sql = sql & _
                ", OccupReferal = " & GetComboBox11().SelectedIndex
            End If
            sql = sql & _
                " Where RowNum = " & OccupRowNum
            ' A failure here returns False without logging and without the catch-block reset, so
            ' the rows written so far remain.
            If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                Return False
            End If

            'save occupant profile
            sql = "Insert Into OccupProfile (OccupRowNum, Profile1, Profile2, Profile3, Profile4, Profile5, Profile6, Profile7, DateAdded, DateChanged) " & _
            "Values (" & OccupRowNum & ", '" & _
            GetComboBox8().Text.Replace("'", "''") & "', '" & _
            GetComboBox7().Text.Replace("'", "''") & "', '" & _
            GetComboBox6().Text.Replace("'", "''") & "', '" & _
            GetComboBox5().Text.Replace("'", "''") & "', '" & _
            GetComboBox4().Text.Replace("'", "''") & "', '" & _
            GetComboBox3().Text.Replace("'", "''") & "', '" & _
            GetComboBox2().Text.Replace("'", "''") & "', #" & _
            Format(Now, "MM/dd/yyyy") & "#, #" & _
            Format(Now, "MM/dd/yyyy") & "#)"
            ' Both dates use the #MM/dd/yyyy# date-literal form. A failure is logged but does not
            ' stop the method, which can still return True.
            If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                sql = "Error updating adult, occup row#: " & OccupRowNum
                ErrorLogger.LogException(New Exception(sql), True)
            End If

            'write xref lines
            sql = "Delete From Xref Where tablenum = 110 And keyid = " & OccupRowNum
            ' Existing Xref rows for this key under table number 110 are deleted first, so the
            ' inserts below replace them rather than adding to them.
            OleDbHelper.ExecuteNonQuery(sql)
            ' Each item needs at least three columns. Column 1 goes through ToSqlNumber, so empty
            ' or non-numeric text throws and lands in the catch block.
            For i = 0 To GetListView2().Items.Count - 1
                sql = "Insert Into Xref (tablenum, keyid, value1, value2, value3) " & _
                "Values (110, " & OccupRowNum & ", '" & _
                GetListView2().Items(i).Text.Replace("'", "''") & "', " & _
                ToSqlNumber(GetListView2().Items(i).SubItems(1).Text) & ", '" & _
                GetListView2().Items(i).SubItems(2).Text.Replace("'", "''") & "')"
                OleDbHelper.ExecuteNonQuery(sql)
            Next

            Return True

        Catch ex As System.Exception
            ' The inserted occupant row itself stays. Only the completeness flags are cleared and
            ' the Xref rows removed, and both the summary message and the original exception are
            ' logged. If the failure came before the lookup, OccupRowNum is 0.
            sql = "Update Occupants Set OccupDataComplete = 0 Where RowNum = " & OccupRowNum
            OleDbHelper.ExecuteNonQuery(sql)
            sql = "Update Tenants Set DataComplete = 0 Where RowNum = (Select TenRowNum From Occupants Where RowNum = " & OccupRowNum & ")"
            OleDbHelper.ExecuteNonQuery(sql)
            sql = "Error updating adult, occup row#: " & OccupRowNum
            ErrorLogger.LogException(New Exception(sql), True)
            sql = "Delete From Xref Where tablenum = 110 And keyid = " & OccupRowNum
            OleDbHelper.ExecuteNonQuery(sql)
            ErrorLogger.LogException(ex, True)
            Return False
        End Try
    End Function

    'update the selected occupant
    Private Function SaveExistingOccupant() As Boolean
        ' Read from the occupant in RecordId before any update, and left at 0 if no row is found.
        Dim TenRowNum As Integer
        Dim i As Integer
        Dim sql As String
        Try

            ' The same validation as for a new occupant; nothing is written on failure.
            If Trim(FirstName.Text) = vbNullString Or Trim(LastName.Text) = vbNullString _
            Or Trim(GetSsn().Text) = vbNullString Then
                MsgBox("Need to select tenant, first name, and last name", MsgBoxStyle.Exclamation)
                Return False
            End If

            'find the tenant number
            OleDbHelper.ExecuteReader("Select TenRowNum From Occupants Where RowNum = " & RecordId)
            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read
                    TenRowNum = CInt(AppState.PrimaryReader("TenRowNum"))
                Loop
                AppState.PrimaryReader.Close()
            End If

            ' Unlike the new-occupant path, the names and TenName are part of this Update, so
            ' edits to them are saved. The state code uses the same index pairing with
            ' GetStateCodes().
            sql = "Update Occupants Set "
            sql = sql & _
            "OccupFirstName = '" & FirstName.Text.Replace("'", "''") & "'"
            If GetStateCombo().SelectedIndex = -1 Then
                sql = sql & _
                ", OccupAddrSt = Null"
            Else
                sql = sql & _
                ", OccupAddrSt = " & GetStateCodes().Items(GetStateCombo().SelectedIndex).ToString
            End If
            sql = sql & _
            ", OccupLastName = '" & LastName.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", TenName = '" & GetSsn().Text.Replace("'", "''") & "'"

            'alt addr
            sql = sql & _
            ", OccupAddr = '" & AltAddr1.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupAddr2 = '" & AltAddr2.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupCity = '" & AltCity.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupAddrCountry = '" & GetComboBox1().Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupAddrZip = '" & AltZip.Text.Replace("'", "''") & "'"

            'contact info
            sql = sql & _
            ", OccupHmPhone = '" & GetHomePhone().Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupWkPhone = '" & GetCellPhone().Text.Replace("'", "''") & "'"

            'emp info
            sql = sql & _
            ", OccupEmpName = '" & EmpCompany.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupEmpAddr = '" & EmpAddr1.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupEmpCity = '" & EmpCity.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupEmpCountry = '" & GetEmpState().Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupEmpZip = '" & EmpZip.Text.Replace("'", "''") & "'"

            'misc info
            sql = sql & _
            ", OccupAuto1 = '" & Auto1.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupAuto2 = '" & Auto2.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupLicense1 = '" & License1.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupLicense2 = '" & License2.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupDrvLic = '" & DriverLic.Text.Replace("'", "''") & "'"
            sql = sql & _
            ", OccupNotes = '" & Notes.Text.Replace("'", "''") & "'"

            sql = sql & _
            " Where RowNum = " & RecordId
            ' A failure here returns False before any other table is touched.
            If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                Return False
            End If

            ' The flags are set in separate statements after the main update, and their results
            ' are not checked.
            sql = "Update Occupants Set OccupDataComplete = 1 Where RowNum = " & RecordId
            OleDbHelper.ExecuteNonQuery(sql)
            sql = "Update Tenants Set DataComplete = 1 Where RowNum = (Select TenRowNum From Occupants Where RowNum = " & RecordId & ")"
            OleDbHelper.ExecuteNonQuery(sql)

            'update occupant details
            sql = "Update Occupants Set "
            sql = sql & _
            "OccupSSN = '" & GetIdNumber().Text.Replace("'", "''") & "' "
            If IsDate(GetDateTimePicker1().Text) Then
                sql = sql & _
                ", OccupBirthdate = '" & GetDateTimePicker1().Text & "'"
            End If
            If IsDate(GetDateTimePicker5().Text) Then
                sql = sql & _
                ", OccupLeaseSignDate = '" & GetDateTimePicker5().Text & "'"
            End If
            sql = sql & _
            ", OccupSex = '" & GetTextBox2().Text.Replace("'", "''") & "' "
            If IsDate(GetDateTimePicker4().Text) Then
                sql = sql & _
                ", OccupMoveInDate = '" & GetDateTimePicker4().Text & "'"
            End If
            If IsDate(GetDateTimePicker3().Text) Then
                sql = sql & _
                ", OccupMoveOutDate = '" & GetDateTimePicker3().Text & "'"
            End If
            If GetComboBox11().SelectedIndex = -1 Then
                sql = sql & _
                ", OccupReferal = Null"
            Else
                sql = sql & _
                ", OccupReferal = " & GetComboBox11().SelectedIndex
            End If
            sql = sql & _
                " Where RowNum = " & RecordId
            If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                Return False
            End If

            ' Runs after the subquery update set the tenant's DataComplete to 1. After a
            ' successful save, the tenant found at the start therefore ends with DataComplete 0,
            ' while the occupant keeps 1.
            sql = "Update Tenants Set DataComplete = 0 Where RowNum = " & TenRowNum
            If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                Return False
            End If

            'save occupant profile
            sql = "Insert Into OccupProfile (OccupRowNum, Profile1, Profile2, Profile3, Profile4, Profile5, Profile6, Profile7, DateChanged) " & _
            "Values (" & RecordId & ", '" & _
            GetComboBox8().Text.Replace("'", "''") & "', '" & _
            GetComboBox7().Text.Replace("'", "''") & "', '" & _
            GetComboBox6().Text.Replace("'", "''") & "', '" & _
            GetComboBox5().Text.Replace("'", "''") & "', '" & _
            GetComboBox4().Text.Replace("'", "''") & "', '" & _
            GetComboBox3().Text.Replace("'", "''") & "', '" & _
            GetComboBox2().Text.Replace("'", "''") & "', #" & _
            Format(Now, "MM/dd/yyyy") & "#)"
            ' Every save inserts another OccupProfile row rather than updating one, and DateAdded
            ' is left out. A failure returns False after the Occupants and Tenants writes have
            ' already run.
            If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                Return False
            End If

            'write xref lines
            sql = "Delete From Xref Where tablenum = 110 And keyid = " & RecordId
            ' The Xref rows are rebuilt the same way as for a new occupant: delete all rows for
            ' RecordId, then insert one per list item.
            OleDbHelper.ExecuteNonQuery(sql)
            For i = 0 To GetListView2().Items.Count - 1
                sql = "Insert Into Xref (tablenum, keyid, value1, value2, value3) " & _
                "Values (110, " & RecordId & ", '" & _
                GetListView2().Items(i).Text.Replace("'", "''") & "', " & _
                ToSqlNumber(GetListView2().Items(i).SubItems(1).Text) & ", '" & _
                GetListView2().Items(i).SubItems(2).Text.Replace("'", "''") & "')"
                OleDbHelper.ExecuteNonQuery(sql)
            Next

            Return True

        Catch ex As System.Exception
            ' Only logs; unlike the new-occupant path, no flags are reset and no Xref rows are
            ' removed, so any writes already done stay.
            ErrorLogger.LogException(ex, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Only a Yes answer closes the form; No leaves it open with its edits intact.
    ''' </summary>
    Private Sub ConfirmClose(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            If MsgBox("Exit without saving?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        Catch ex As System.Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim savedRecord As Boolean
        Try
            ' Both branches overwrite this value. If an exception is thrown, Close is never
            ' reached and the form stays open.
            savedRecord = True
            Dim temp As String = CStr(Me.Tag)
            ' No Tag or a Tag of 0 selects adding a new occupant, as Load treats it. Any other Tag
            ' edits the row in RecordId.
            Select Case temp
                Case "", "0"
                    savedRecord = SaveNewOccupant()
                Case Else
                    savedRecord = SaveExistingOccupant()
            End Select
            ' On success, Startup.DefInst's combo boxes are reloaded before this form closes. On
            ' False, the form stays open so the input can be corrected and saved again.
            If savedRecord = True Then
                Startup.DefInst.LoadComboBoxes()
                Me.Close()
            End If
        Catch ex As System.Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    'load state codes
    Private Sub LoadLookups2()
        Try
            ' The same state codes are appended to both GetEmpState and GetComboBox1, whose Text
            ' is saved as OccupEmpCountry and OccupAddrCountry. Each call adds the entries again.
            OleDbHelper.ExecuteReader("Select Code From Addr_State Order By Code")
            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read
                    GetEmpState().Items.Add(CStr(AppState.PrimaryReader("Code")))
                    GetComboBox1().Items.Add(CStr(AppState.PrimaryReader("Code")))
                Loop
                AppState.PrimaryReader.Close()
            End If

        Catch ex As System.Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    'load drop-down options
    Private Sub FillDropdowns()
        ' The items are appended, so calling this twice duplicates every list. GetComboBox8
        ' through GetComboBox2 are saved as Profile1 through Profile7 by their Text, so their
        ' order does not change stored data.
        Try

            'marital status
            GetComboBox8().Items.Add("Single")
            GetComboBox8().Items.Add("Married")
            GetComboBox8().Items.Add("Married to Tenant")
            GetComboBox8().Items.Add("Divorced")

            GetComboBox7().Items.Add("Easy Going")
            GetComboBox7().Items.Add("Compliant")
            GetComboBox7().Items.Add("Agreeable")
            GetComboBox7().Items.Add("Calm")
            GetComboBox7().Items.Add("Cool")
            GetComboBox7().Items.Add("Relaxed")

            GetComboBox6().Items.Add("Normal")
            GetComboBox6().Items.Add("Nitpick")
            GetComboBox6().Items.Add("Anxious")
            GetComboBox6().Items.Add("Overacting")
            GetComboBox6().Items.Add("Peaceful")
            GetComboBox6().Items.Add("Routine")
            GetComboBox6().Items.Add("Demanding")

            GetComboBox5().Items.Add("Husband")
            GetComboBox5().Items.Add("Wife")
            GetComboBox5().Items.Add("Boy Friend")
            GetComboBox5().Items.Add("Girl Friend")
            GetComboBox5().Items.Add("Other")
            GetComboBox5().Items.Add("Mother")
            GetComboBox5().Items.Add("Father")
            GetComboBox5().Items.Add("Sister")
            GetComboBox5().Items.Add("Brother")
            GetComboBox5().Items.Add("Friend")

            GetComboBox4().Items.Add("Room Mate")
            GetComboBox4().Items.Add("Sub Tenant")
            GetComboBox4().Items.Add("Daughter")
            GetComboBox4().Items.Add("Son")
            GetComboBox4().Items.Add("Grand Mother")
            GetComboBox4().Items.Add("Grand Father")
            GetComboBox4().Items.Add("Broth-In-Law")
            GetComboBox4().Items.Add("Sist-In-Law")
            GetComboBox4().Items.Add("Daught-In-Law")
            GetComboBox4().Items.Add("Son-In-Law")

            GetComboBox3().Items.Add("Barmidae")
            GetComboBox3().Items.Add("Avdotinci")
            GetComboBox3().Items.Add("Butioniate")
            GetComboBox3().Items.Add("Hopper")
            GetComboBox3().Items.Add("Rodicio")
            GetComboBox3().Items.Add("Secutor")
            GetComboBox3().Items.Add("Prandicio")
            GetComboBox3().Items.Add("Sangermanenses")
            GetComboBox3().Items.Add("Circitore")
            GetComboBox3().Items.Add("Other")
            GetComboBox3().Items.Add("Zemved")
            GetComboBox3().Items.Add("Fornacario")

            GetComboBox2().Items.Add("Galet-Hompian")
            GetComboBox2().Items.Add("Solsterfa")
            GetComboBox2().Items.Add("Ordine")
            GetComboBox2().Items.Add("Rospo")
            GetComboBox2().Items.Add("Velite")
            GetComboBox2().Items.Add("Acerata")
            GetComboBox2().Items.Add("Blacchia")
            GetComboBox2().Items.Add("Eomanni")
            GetComboBox2().Items.Add("Plificatio")
            GetComboBox2().Items.Add("Tertiole")
            GetComboBox2().Items.Add("Other")

            'referral
            GetComboBox11().Items.Add("Sign")
            ' The referral index, not its text, is stored in OccupReferal. Sign is 0 and this is
            ' 1; for example, Newspaper is stored as 2. Inserting or reordering entries changes
            ' the meaning of values already saved.
            GetComboBox11().Items.Add("Yard Sale")
            GetComboBox11().Items.Add("Newspaper")
            GetComboBox11().Items.Add("Referal")
            GetComboBox11().Items.Add("In Person")

        Catch ex As System.Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    'add date
    Private Sub AppendTimestampToNotes(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The current date is put before the existing notes, followed by " - ". The format
            ' uses a two-digit year, and "/" is replaced by the culture's date separator.
            Notes.Text = Format(Now, "MM/dd/yy") + " - " + Notes.Text
            ' Clears any selection so that focusing the box does not leave the text highlighted.
            Notes.SelectionLength = 0
            Notes.Focus()
        Catch ex As System.Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    'numeric literal for a sql statement
    Private Shared Function ToSqlNumber(ByVal value As String) As String
        ' CDbl parses using the current culture, and the result is written with the invariant
        ' culture, so the decimal separator in the SQL is always "." (for example, "1,5" under a
        ' comma-decimal culture becomes 1.5). Empty or non-numeric text throws
        ' InvalidCastException.
        Return CDbl(value).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

End Class
