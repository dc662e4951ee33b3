''' <summary>
''' A Windows form for renewing a lease: the user picks a property, then a lessee at that property,
''' and the current lease dates and amounts are loaded into "old" fields with editable "new" copies.
''' Saving writes the new term, dates and amounts to DetailInfo and LeaseInfo, may also record
''' approval and implementation dates, and can print a renewal sheet. Visible list boxes are paired
''' with ID lists filled in the same loop, so a selected index in one is used to read the other.
''' Every query reads through the shared AppState.PrimaryReader, which each loop closes before the
''' next query is run.
''' </summary>
Public Class LeaseRenewal

    Private Shared mDefInstance As LeaseRenewal
    Private Shared mInitializingDefInstance As Boolean
    Public Shared Property DefInstance() As LeaseRenewal
        Get
            ' Builds a new form when none exists yet or when the previous one was disposed by
            ' closing, so callers always get a usable instance; the flag is raised only while that
            ' constructor runs.
            If mDefInstance Is Nothing OrElse mDefInstance.IsDisposed Then
                mInitializingDefInstance = True
                mDefInstance = New LeaseRenewal()
                mInitializingDefInstance = False
            End If
            DefInstance = mDefInstance
        End Get
        Set(ByVal Value As LeaseRenewal)
            mDefInstance = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()

        InitializeComponent()


        ' Attaches the form to the Startup container as an MDI child and makes sure that container
        ' is showing.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

    Private Sub LeaseRenewal_Load_PreExec(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.Left = 0
            Me.Top = 0

            ' Balloon help follows the application-wide AppState.IsEnabled setting each time the
            ' form loads.
            If AppState.IsEnabled = True Then
                BalloonHelp.Enabled = True
            Else : BalloonHelp.Enabled = False
            End If


            ' Clearing first disables the detail panel and hides Save and Print until a lessee is
            ' chosen; the two lists are then filled.
            Clear_forms()
            PropertyBox_Populate()
            LeaseTerm_Populate()


        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
#Region "Buttons"

    Private Sub Close_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub Save_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            ' Both DetailInfo and LeaseInfo are updated inside LeaseRenewal_check; the
            ' approval-dated write, the print prompt and the reset happen only when those updates
            ' report success.
            If LeaseRenewal_check() = True Then
                If ApplyImmediateCheck.Checked Then
                    SaveLeaseRenewal2()
                End If
                If MsgBox("Print Lease Renewal sheet?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Print_Button_Click()
                End If
                ' Resetting after a save empties every selection, so the next renewal starts again
                ' from the property list.
                Clear_forms()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try


    End Sub

    Private Sub Print_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        Try
            Print_Button_Click()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub Print_Button_Click()
        Try
            ' The report file sits in the Leases folder under the startup path and receives the
            ' selected property ID and lessee ID, each read from the hidden list at the same index
            ' as the visible selection.
            PreviewFile.DefInstance.LoadReportFile(Application.StartupPath & "\Leases\LeaseRenewal.rpx", PropertyIdBox.Items.Item(PropertyBox.SelectedIndex).ToString, combobox1.Items.Item(UnitNumberBox.SelectedIndex).ToString)

            PreviewFile.DefInstance.Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
#End Region
#Region "Combo/List Boxes"
    Private Sub PropertyBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyBox.SelectedIndexChanged
        Try
            UnitNumber_Populate()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub PropertyBox_Populate()
        Try
            PropertyBox.Items.Clear()
            PropertyIdBox.Items.Clear()

            ' Each property row adds its code to PropertyBox and its ID to PropertyIdBox in step,
            ' keeping indexes aligned.
            OleDbHelper.ExecuteReader("SELECT * FROM PropertyInfo")

            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read
                    PropertyBox.Items.Add(AppState.PrimaryReader.Item("Property_Code").ToString)
                    PropertyIdBox.Items.Add(AppState.PrimaryReader.Item("Property_ID").ToString)
                Loop
                AppState.PrimaryReader.Close()
            End If

            ' With exactly one property it is selected automatically, which raises
            ' SelectedIndexChanged and loads its lessees without a click.
            If PropertyBox.Items.Count = 1 Then PropertyBox.SelectedIndex = 0

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    Private Sub LeaseTerm_Populate()
        Try
            ' The items are added without clearing first, so this runs once per load, straight
            ' after Clear_forms.
            LeaseTermBox.Items.Add("Monthly")
            LeaseTermBox.Items.Add("6 Months")
            LeaseTermBox.Items.Add("9 Months")
            LeaseTermBox.Items.Add("1 Year")
            LeaseTermBox.Items.Add("2 Years")
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub Listbox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Listbox1.SelectedIndexChanged
        Try

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub UnitNumber_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitNumberBox.SelectedIndexChanged
        Try
            Dim ListCount As Boolean = False
            Dim Lessee As String


            ' Exits when no lessee is selected (index -1), which happens whenever Clear_forms or
            ' UnitNumber_Populate empties the list.
            If Not UnitNumberBox.SelectedIndex <> -1 Then
                Exit Sub
            End If

            Listbox1.Items.Clear()
            UnitIdList.Items.Clear()

            ' Lessee_ID is inserted unquoted here, as a number, unlike the quoted Property_ID in
            ' UnitNumber_Populate.
            OleDbHelper.ExecuteReader("SELECT * FROM MemberInfo WHERE Lessee_ID =" & combobox1.Items.Item(UnitNumberBox.SelectedIndex).ToString)

            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read
                    ListCount = True
                    Lessee = AppState.PrimaryReader.Item("First_Name").ToString & " " & AppState.PrimaryReader.Item("Last_Name").ToString
                    Listbox1.Items.Add(Lessee)

                    UnitIdList.Items.Add(AppState.PrimaryReader.Item("Lessee_ID"))
                Loop

                AppState.PrimaryReader.Close()
            End If

            ' With no matching rows, placeholder text is shown and the detail panel stays
            ' disabled, so nothing can be saved.
            If ListCount = False Then

                Listbox1.Items.Add("No Lessee Available")
                UnitIdList.Items.Add("Not available")

            Else

                ' The whole detail panel is enabled, then the old-value fields are disabled again
                ' so they remain read-only reference values beside the editable new ones.
                Dim x As Control
                For Each x In Me.DetailPanel.Controls
                    x.Enabled = True
                Next x


                OldLeaseStartPicker.Enabled = False
                OldLeaseExpirePicker.Enabled = False
                OldRentEdit.Enabled = False
                OldDepositEdit.Enabled = False
                OldPetDepositEdit.Enabled = False

                SaveButton.Visible = True
                PrintButton.Visible = True

                ' Calls the parameterless overload, which fills the date pickers and amounts for
                ' the selected lessee.
                Listbox1_SelectedIndexChanged()

            End If


        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    Private Sub Clear_forms()
        Try
            Dim x As Control
            ' Setting the index to -1 raises SelectedIndexChanged, so UnitNumber_Populate runs and
            ' returns early with the unit lists already emptied.
            PropertyBox.SelectedIndex = -1
            PropertyBox.Text = String.Empty
            UnitNumberBox.Items.Clear()
            combobox1.Items.Clear()
            Listbox1.Items.Clear()
            UnitIdList.Items.Clear()

            LeaseTermBox.SelectedIndex = -1

            ' Formatting Now as a short date before assignment drops the time of day, so the
            ' pickers start on today's date only.
            OldLeaseStartPicker.Value = Format(Now, "Short Date")
            NewLeaseStartPicker.Value = Format(Now, "Short Date")
            OldLeaseExpirePicker.Value = Format(Now, "Short Date")
            NewLeaseExpirePicker.Value = Format(Now, "Short Date")

            OldRentEdit.Text = String.Empty
            NewRentEdit.Text = String.Empty
            OldDepositEdit.Text = String.Empty
            NewDepositEdit.Text = String.Empty
            OldPetDepositEdit.Text = String.Empty
            NewPetDepositEdit.Text = String.Empty
            SaveButton.Visible = False
            PrintButton.Visible = False

            For Each x In Me.DetailPanel.Controls
                x.Enabled = False
            Next x

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub UnitNumber_Populate()
        Try
            UnitNumberBox.Items.Clear()
            combobox1.Items.Clear()

            ' With no property selected, the lists are simply left empty.
            If PropertyBox.SelectedIndex = -1 Then Exit Sub

            ' Single quotes in the property ID are doubled so the quoted SQL literal stays intact.
            OleDbHelper.ExecuteReader("SELECT * FROM MemberInfo WHERE Property_ID ='" & PropertyIdBox.Items.Item(PropertyBox.SelectedIndex).ToString.Replace("'", "''") & "'")

            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read

                    Dim Lessee As String
                    Lessee = AppState.PrimaryReader.Item("First_Name").ToString & " " & AppState.PrimaryReader.Item("Last_Name").ToString

                    ' Lessee names go into UnitNumberBox and matching Lessee_ID values into
                    ' combobox1 at the same index; later queries read the ID through
                    ' UnitNumberBox.SelectedIndex.
                    UnitNumberBox.Items.Add(Lessee)
                    combobox1.Items.Add(AppState.PrimaryReader.Item("Lessee_ID"))
                Loop
                AppState.PrimaryReader.Close()
            End If


        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#End Region
#Region "Lessee Info Update"

    Private Sub Listbox1_SelectedIndexChanged()
        Try

            ' The lessee ID is converted with CLng, so a non-numeric ID raises an error and is
            ' logged instead of reaching the query.
            OleDbHelper.ExecuteReader("SELECT * FROM LeaseInfo WHERE Lessee_ID=" & CLng(combobox1.Items.Item(UnitNumberBox.SelectedIndex)))

            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read
                    LeaseTermBox.Text = AppState.PrimaryReader.Item("LeaseTerm").ToString
                    ' Dates are filled only for a positive numeric term; otherwise the pickers
                    ' keep the values Clear_forms set. With several rows, the last row's values
                    ' remain.
                    If CInt(AppState.PrimaryReader.Item("LeaseTerm")) > 0 Then
                        OldLeaseStartPicker.Value = IIf(IsDate(AppState.PrimaryReader.Item("StartDate")), Format(AppState.PrimaryReader.Item("StartDate"), "Short Date"), Format(Now, "Short Date"))

                        ' The proposed start is one month after the stored start; for example a
                        ' start at the beginning of one month becomes the same day of the next
                        ' month.
                        NewLeaseStartPicker.Value = IIf(IsDate(AppState.PrimaryReader.Item("StartDate")), Format(DateAdd(DateInterval.Month, 1, CDate(AppState.PrimaryReader.Item("StartDate"))), "Short Date"), Format(Now, "Short Date"))
                        OldLeaseExpirePicker.Value = IIf(IsDate(AppState.PrimaryReader.Item("ExpireDate").ToString), Format(CDate(AppState.PrimaryReader.Item("ExpireDate")), "Short Date"), Format(Now, "Short Date"))
                        ' The proposed expiry adds LeaseTerm months to the stored start date, so a
                        ' term of 6 lands six months after it.
                        NewLeaseExpirePicker.Value = IIf(IsDate(AppState.PrimaryReader.Item("StartDate")), Format(DateAdd(DateInterval.Month, CInt(AppState.PrimaryReader.Item("LeaseTerm")), CDate(AppState.PrimaryReader.Item("StartDate"))), "Short Date"), Format(Now, "Short Date"))
                    End If
                Loop

                AppState.PrimaryReader.Close()
            End If

            'Select Rent, Pet deposit
            OleDbHelper.ExecuteReader("Select * FROM DetailInfo WHERE Lessee_ID=" & CLng(combobox1.Items.Item(UnitNumberBox.SelectedIndex)))

            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read

                    ' Amounts are shown as currency, and both old and new fields start from the
                    ' stored values so only the new ones need editing.
                    OldRentEdit.Text = Format(CDbl(AppState.PrimaryReader.Item("RentAmt").ToString), "c")
                    OldDepositEdit.Text = Format(CDbl(AppState.PrimaryReader.Item("DepositAmt").ToString), "c")
                    OldPetDepositEdit.Text = Format(CDbl(AppState.PrimaryReader.Item("PetDepositAmt").ToString), "c")

                    NewRentEdit.Text = Format(CDbl(AppState.PrimaryReader.Item("RentAmt").ToString), "c")
                    NewDepositEdit.Text = Format(CDbl(AppState.PrimaryReader.Item("DepositAmt").ToString), "c")
                    NewPetDepositEdit.Text = Format(CDbl(AppState.PrimaryReader.Item("PetDepositAmt").ToString), "c")
                Loop

                AppState.PrimaryReader.Close()
            End If


        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    Private Function LeaseRenewal_check() As Boolean

        Dim SQLstr As String

        Try
            ' Despite being a check, this writes the new term, dates and amounts to DetailInfo for
            ' the selected lessee; single quotes in the amount texts are doubled.
            SQLstr = "UPDATE DetailInfo SET"
            SQLstr += " LeaseTerm='" & LeaseTermBox.Text & "'"
            SQLstr += " , StartDate='" & CStr(NewLeaseStartPicker.Value) & "'"
            SQLstr += " , ExpireDate='" & CStr(NewLeaseExpirePicker.Value) & "'"
            SQLstr += " , RentAmt='" & NewRentEdit.Text.Replace("'", "''")
            SQLstr += "' , DepositAmt='" & NewDepositEdit.Text.Replace("'", "''")
            SQLstr += "' , PetDepositAmt='" & NewPetDepositEdit.Text.Replace("'", "''")
            SQLstr += "' WHERE Lessee_ID = " & combobox1.Items.Item(UnitNumberBox.SelectedIndex).ToString

            ' A result of -1 from ExecuteNonQuery is treated as failure, and LeaseInfo is then
            ' left untouched.
            If OleDbHelper.ExecuteNonQuery(SQLstr) = -1 Then
                LeaseRenewal_check = False
                Exit Function
            End If

            ' LeaseInfo gets only the three amounts; the term and dates go to DetailInfo alone.
            SQLstr = "UPDATE LeaseInfo SET"
            SQLstr += " RentAmt='" & NewRentEdit.Text.Replace("'", "''")
            SQLstr += "' , DepositAmt='" & NewDepositEdit.Text.Replace("'", "''")
            SQLstr += "' , PetDepositAmt='" & NewPetDepositEdit.Text.Replace("'", "''")
            SQLstr += "' WHERE Lessee_ID = " & combobox1.Items.Item(UnitNumberBox.SelectedIndex).ToString

            If OleDbHelper.ExecuteNonQuery(SQLstr) = -1 Then
                LeaseRenewal_check = False
                Exit Function
            End If

            LeaseRenewal_check = True

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            LeaseRenewal_check = False
        End Try


    End Function
    Private Function SaveLeaseRenewal2() As Boolean

        Dim SQLstr As String

        Try
            ' Repeats the DetailInfo update and also stamps LeaseApproved with today's short date
            ' and LeaseImplement from MonthApplyPicker.
            SQLstr = "UPDATE DetailInfo SET"
            SQLstr += " LeaseTerm='" & LeaseTermBox.Text & "'"
            SQLstr += " , StartDate='" & CStr(NewLeaseStartPicker.Value) & "'"
            SQLstr += " , ExpireDate='" & CStr(NewLeaseExpirePicker.Value) & "'"
            SQLstr += " , RentAmt='" & NewRentEdit.Text.Replace("'", "''")
            SQLstr += "' , DepositAmt='" & NewDepositEdit.Text.Replace("'", "''")
            SQLstr += "' , PetDepositAmt='" & NewPetDepositEdit.Text.Replace("'", "''")
            SQLstr += "' , LeaseApproved = '" & Format(Now, "Short Date")
            SQLstr += "' , LeaseImplement = '" & Format(MonthApplyPicker.Text, "Short Date")
            SQLstr += "' WHERE Lessee_ID = " & combobox1.Items.Item(UnitNumberBox.SelectedIndex).ToString

            ' Only -1 is reported as failure; any other count, zero included, returns True.
            If OleDbHelper.ExecuteNonQuery(SQLstr) = -1 Then
                SaveLeaseRenewal2 = False
                Exit Function
            End If


            SaveLeaseRenewal2 = True

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            SaveLeaseRenewal2 = False
        End Try


    End Function

    Private Sub ApplyImmed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyImmediateCheck.CheckedChanged
        Try
            ' The month picker is shown only while the box is checked, matching when
            ' Save_Button_Click calls SaveLeaseRenewal2 and reads that picker.
            MonthApplyPicker.Visible = ApplyImmediateCheck.Checked

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub


#End Region

End Class
