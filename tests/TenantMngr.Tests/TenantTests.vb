''' <summary>
''' The tenant jobs: EditOccup (opened as ProcessMenuCommand's Case does), the move-in and move-out
''' dialogs reached from it, AdditionalOccupant from its link, LeaseRenewal and CommentCard from
''' their ribbon buttons. Each runs on a database made from the schema, seeded here.
''' </summary>
Public Class TenantTests

    ''' <summary>EditOccup for the given Tag, as ProcessMenuCommand shows it, on a database holding the rows.</summary>
    Private Shared Function OpenOccupant(ByVal tag As Object, ByVal ParamArray rows() As String) As EditOccup
        StartMain(rows)
        Dim f As EditOccup = EditOccup.DefInstance
        ' The Tag is set before Show, so whatever runs while the form is shown sees the record id.
        ' The tests use both Nothing and 0 for a new occupant.
        f.Tag = tag
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub SaveNewOccupantWithItsReferral()
        Ui(Sub()
               ' Addr_State holds codes 12 and 40. Picking index 1 of ComboBox1 is expected to
               ' save 40 as OccupAddrSt.
               Dim f As EditOccup = OpenOccupant(Nothing, "INSERT INTO Addr_State (Code) VALUES (12), (40)")
               f.GetComboBox1().SelectedIndex = 1
               f.FirstName.Text = "Ann"
               f.LastName.Text = "Lee"
               ' The asserts below expect the text of the GetSsn box in TenName and the text of
               ' the GetIdNumber box in OccupSSN.
               f.GetSsn().Text = "Lee household"
               f.GetIdNumber().Text = "123-45-6789"
               ' ComboBox11's selected index is saved as OccupReferal, here 2.
               f.GetComboBox11().SelectedIndex = 2
               ' An extra occupant line holds name, number and relation. It is expected in Xref
               ' under tablenum 110, with the name as value1 and the number as value2.
               f.GetListView2().Items.Add(New ListViewItem(New String() {"Tom", "7", "Son"}))
               f.GetSaveButton().PerformClick()
               Assert.True(f.IsDisposed)
               ' With every required field filled, OccupDataComplete is 1.
               Assert.Equal("Lee household|40|2|1", Sql("SELECT TenName, OccupAddrSt, OccupReferal, OccupDataComplete FROM Occupants WHERE OccupFirstName = 'Ann'"))
               Assert.Equal("123-45-6789", Sql("SELECT OccupSSN FROM Occupants WHERE OccupLastName = 'Lee'"))
               Assert.Equal("Tom", Sql("SELECT value1 FROM Xref WHERE tablenum = 110 AND value2 = 7"))
           End Sub)
    End Sub

    <Fact>
    Public Sub SaveNewOccupantWithoutNamesWritesNothing()
        Ui(Sub()
               Dim f As EditOccup = OpenOccupant(0)
               f.FirstName.Text = "Ann"
               ' Only the first name is given. The queued OK answers the message, the form stays
               ' open and no Occupants row is written.
               AnswerDialog(DialogResult.OK)
               f.GetSaveButton().PerformClick()
               Assert.False(f.IsDisposed)
               Assert.Equal("0", Sql("SELECT COUNT(*) FROM Occupants"))
           End Sub)
    End Sub

    <Fact>
    Public Sub SaveNewOccupantWithABadLineMarksOnlyThatOccupant()
        Ui(Sub()
               ' The Tenants row 1 is seeded as complete, to check that the bad line does not
               ' change it.
               Dim f As EditOccup = OpenOccupant(Nothing, "INSERT INTO Tenants (RowNum, DataComplete) VALUES (1, 1)")
               f.FirstName.Text = "Ann"
               f.LastName.Text = "Lee"
               f.GetSsn().Text = "Lee household"
               ' This occupant line has no number in its second column.
               f.GetListView2().Items.Add(New ListViewItem(New String() {"Tom", "", "Son"}))
               f.GetSaveButton().PerformClick()
               ' The save keeps the form open. The occupant row is still written, but with
               ' OccupDataComplete 0.
               Assert.False(f.IsDisposed)
               Assert.Equal("1|0", Sql("SELECT RowNum || '|' || OccupDataComplete FROM Occupants"))
               ' The tenant row's DataComplete stays 1.
               Assert.Equal("1", Sql("SELECT DataComplete FROM Tenants WHERE RowNum = 1"))
           End Sub)
    End Sub

    <Fact>
    Public Sub SaveExistingOccupant()
        Ui(Sub()
               ' Occupant 8 belongs to tenant row 3. Both Tenants rows start out complete.
               Dim f As EditOccup = OpenOccupant(8, "INSERT INTO Occupants (RowNum, TenRowNum, OccupFirstName, OccupLastName) VALUES (8, 3, 'Old', 'Name')",
                                                 "INSERT INTO Tenants (RowNum, DataComplete) VALUES (3, 1), (8, 1)")
               f.FirstName.Text = "Ben"
               f.LastName.Text = "Cole"
               f.GetSsn().Text = "Cole household"
               ' Referral index 4 is expected back as "4.0", so the column keeps it as a real
               ' number.
               f.GetComboBox11().SelectedIndex = 4
               f.GetSaveButton().PerformClick()
               Assert.Equal("Ben Cole 4.0", Sql("SELECT OccupFirstName || ' ' || OccupLastName || ' ' || OccupReferal FROM Occupants WHERE RowNum = 8"))
               ' Saving is expected to leave exactly one OccupProfile row for occupant 8.
               Assert.Equal("1", Sql("SELECT COUNT(*) FROM OccupProfile WHERE OccupRowNum = 8"))
               ' Tenants row 8, which shares the occupant's RowNum, is expected to stay complete.
               Assert.Equal("1", Sql("SELECT DataComplete FROM Tenants WHERE RowNum = 8"))
               Assert.Equal("1", Sql("SELECT OccupDataComplete FROM Occupants WHERE RowNum = 8"))
           End Sub)
    End Sub

    <Fact>
    Public Sub CancelClosesOnlyWhenConfirmed()
        Ui(Sub()
               Dim f As EditOccup = OpenOccupant(Nothing)
               ' Answering No keeps the form. Only a later Yes disposes it.
               AnswerDialog(DialogResult.No)
               f.GetCloseButton().PerformClick()
               Assert.False(f.IsDisposed)
               AnswerDialog(DialogResult.Yes)
               f.GetCloseButton().PerformClick()
               Assert.True(f.IsDisposed)
           End Sub)
    End Sub

    <Fact>
    Public Sub NotesStampGoesFirst()
        Ui(Sub()
               Dim f As EditOccup = OpenOccupant(Nothing)
               f.GetTabControl1().SelectedTab = f.GetTabPage3()
               f.Notes.Text = "called back"
               f.GetButton1().PerformClick()
               ' The stamp uses "MM/dd/yy" followed by " - ", and earlier text follows it. This
               ' differs from the property editor's "MMM-dd-yyyy".
               Assert.Equal(Format(Now, "MM/dd/yy") & " - called back", f.Notes.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub DurationSetsTheEndDateClampedToMonthEnd()
        Ui(Sub()
               Dim f As EditOccup = OpenOccupant(Nothing)
               f.GetTabControl1().SelectedTab = f.GetTabPage5()
               f.GetDateTimePicker4().Format = DateTimePickerFormat.Short
               ' The start date is the last day of January, so adding one month has to clamp.
               f.GetDateTimePicker4().Value = New Date(2025, 1, 31)
               ' Adding "1" and selecting it triggers the end-date update through the selection
               ' change.
               f.GetComboBox11().Items.Add("1")
               f.GetComboBox11().SelectedIndex = f.GetComboBox11().Items.Count - 1
               ' January 31 plus one month gives February 28, the last day of that month.
               Assert.Equal(New Date(2025, 2, 28), f.GetDateTimePicker3().Value.Date)
           End Sub)
    End Sub

    <Fact>
    Public Sub SsnIsMaskedWhileChecked()
        Ui(Sub()
               Dim f As EditOccup = OpenOccupant(Nothing)
               ' While CheckBox1 is checked, the GetSsn box masks its text with "*". Unchecking
               ' clears the mask character to 0.
               f.GetCheckBox1().Checked = True
               Assert.Equal("*"c, f.GetSsn().PasswordChar)
               f.GetCheckBox1().Checked = False
               Assert.Equal(ChrW(0), f.GetSsn().PasswordChar)
           End Sub)
    End Sub

    <Fact>
    Public Sub SsnAndZipBoxesFormatTheirDigitsOnLeave()
        Ui(Sub()
               Dim f As EditOccup = OpenOccupant(Nothing)
               f.GetCellPhone().Text = "123456789"
               Raise(f.GetCellPhone(), "OnLeave", EventArgs.Empty)
               ' On leave, nine digits in the GetCellPhone box become the 3-2-4 pattern
               ' "123-45-6789".
               Assert.Equal("123-45-6789", f.GetCellPhone().Text)
               f.AltZip.Text = "021341234"
               Raise(f.AltZip, "OnLeave", EventArgs.Empty)
               ' On leave, nine digits in AltZip become ZIP+4, five digits, a dash and four:
               ' "02134-1234".
               Assert.Equal("02134-1234", f.AltZip.Text)
           End Sub)
    End Sub

    ''' <summary>
    ''' The seeded property is 'Elm Court' with id 1.
    ''' </summary>
    Private Const Property1 As String = "INSERT INTO EstatePropr (OfficialName, DordeTiaID) VALUES ('Elm Court', 1)"
    ''' <summary>
    ''' Unit '101' links property 1 to the id 11.
    ''' </summary>
    Private Const Unit11 As String = "INSERT INTO AppUnit (DordeTiaID, MeterID, UnitID, Unit) VALUES (1, 11, 1, '101')"
    ''' <summary>
    ''' Unit 11 rents for 900 with a 450 deposit.
    ''' </summary>
    Private Const Rent11 As String = "INSERT INTO EstateUnits (DordeTiaID, UnitRent, SecDeposit) VALUES (11, 900, 450)"

    <Fact>
    Public Sub EditOccupancyMovesTheTenantIn()
        Ui(Sub()
               Dim f As EditOccup = OpenOccupant(5, Property1, Unit11, Rent11, "INSERT INTO RentalLease (DordeTiaID) VALUES (11)", "INSERT INTO Person (DordeTiaID) VALUES (5)")
               ' An OK answer is queued for a message box raised along the move-in path.
               AnswerDialog(DialogResult.OK)
               ' The move-in dialog opens modally from Button2, so its handler is registered
               ' first. It picks the only property and unit, picks a 12-month term, and saves.
               OnDialog(Of MoveTenantIn)(Sub(m)
                                             m.PropertyBox.SelectedIndex = 0
                                             m.UnitBox.SelectedIndex = 0
                                             m.LeaseTerm.SelectedItem = "12"
                                             m.Save_Button.PerformClick()
                                         End Sub)
               f.GetButton2().PerformClick()
               ' Accepting the dialog records the chosen unit id 11 as PendingSecondaryId.
               Assert.True(f.DialogAccepted)
               Assert.Equal(11, f.PendingSecondaryId)
               ' Person 5 is expected to get BillingID 11, StatusID 7 and LeasePeriod 12.
               Assert.Equal("11 7 12", Sql("SELECT BillingID || ' ' || StatusID || ' ' || LeasePeriod FROM Person WHERE DordeTiaID = 5"))
           End Sub)
    End Sub

    <Fact>
    Public Sub MoveInWritesLeaseDatesAndDuesOfAUnitWithNoDeposit()
        Ui(Sub()
               StartMain(Property1, Unit11, "INSERT INTO EstateUnits (DordeTiaID, UnitRent, SecDeposit) VALUES (11, 900, 0)", "INSERT INTO RentalLease (DordeTiaID) VALUES (11)")
               ' The Tag carries the person id that the dues are written under.
               Dim m As New MoveTenantIn With {.Tag = 5}
               m.Show()
               m.PropertyBox.SelectedIndex = 0
               m.UnitBox.SelectedIndex = 0
               m.RentPaid.Text = "300"
               ' A zero deposit shows as "0.00" due, and the unit's 900 rent fills Amount.
               Assert.Equal("0.00", m.DepositDue.Text)
               Assert.Equal("900", m.Amount.Text)
               m.LeaseTerm.SelectedItem = "1"
               m.LeaseBegins.Value = New Date(2025, 1, 31)
               m.Save_Button.PerformClick()
               ' A one-month term from January 31 ends on February 28, clamped to that month's
               ' last day.
               Assert.Equal("2025-01-31 2025-02-28 1", Sql("SELECT LeaseBegins || ' ' || LeaseEnds || ' ' || LeasePeriod FROM RentalLease WHERE DordeTiaID = 11"))
               ' Two dues are written for person 5: Rent 900 and Rent Paid 300. No deposit due is
               ' written for the zero-deposit unit.
               Assert.Equal("Rent 900,Rent Paid 300", Sql("SELECT group_concat(DueType || ' ' || Amount) FROM (SELECT * FROM NewDue WHERE PersonID = 5 ORDER BY DueType)"))
               ' Without a term, the lease dates are still written, with a term of 0.
               m = New MoveTenantIn With {.Tag = 5}
               m.Show()
               m.PropertyBox.SelectedIndex = 0
               m.UnitBox.SelectedIndex = 0
               m.LeaseBegins.Value = New Date(2025, 3, 1)
               m.Save_Button.PerformClick()
               ' With no term picked, LeasePeriod is saved as 0.
               Assert.Equal("2025-03-01 0", Sql("SELECT LeaseBegins || ' ' || LeasePeriod FROM RentalLease WHERE DordeTiaID = 11"))
               EditOccup.DefInstance.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub AddOccupantShowsTheUnpaidBalance()
        Ui(Sub()
               Dim f As EditOccup = OpenOccupant(8, "INSERT INTO AdvPayment (TenantID, OccupID, DoneDate, Paid, RegBalance) VALUES (6, 8, '2025-01-05', 350, 200)",
                                                 "INSERT INTO Occupation (TenantID, OccupID, RegBalance) VALUES (6, 8, 500)")
               ' PendingSecondaryId 6 matches the TenantID in both seeded rows.
               f.PendingSecondaryId = 6
               ' PerformClick only raises Click on a button that can be selected, so the hidden
               ' Button3 is made visible first.
               f.GetButton3().Visible = True
               Dim balance As String = Nothing, paid As String = Nothing
               ' An OK answer is queued for a message box raised on the way to the move-out
               ' dialog.
               AnswerDialog(DialogResult.OK)
               ' The move-out dialog is modal, so its labels are read from inside its handler.
               OnDialog(Of MoveTenantOut)(Sub(m)
                                              balance = m.Label2.Text
                                              paid = m.TotalPaid.Text
                                          End Sub)
               f.GetButton3().PerformClick()
               ' From the seeded balances of 500 and 200 and the 350 payment, the dialog is
               ' expected to show $300.00 and 50.00.
               Assert.Contains("$300.00", balance)
               Assert.Equal("50.00", paid)
           End Sub)
    End Sub

    <Fact>
    Public Sub ManageLinkEditsTheOccupantList()
        Ui(Sub()
               Dim f As EditOccup = OpenOccupant(Nothing)
               ' Tom is already in the list before the link opens the dialog.
               f.GetListView2().Items.Add(New ListViewItem(New String() {"Tom", "7", "Son"}))
               OnDialog(Of AdditionalOccupant)(Sub(a)
                                                   ' Mia is added in the dialog's grid, and Button2
                                                   ' sends the rows back.
                                                   a.OccupantGrid.Rows.Add("Mia", "4", "Daughter")
                                                   a.Button2.PerformClick()
                                               End Sub)
               Dim link As LinkLabel = f.GetLinkLabel1()
               Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
               ' The list keeps Tom and appends Mia, in that order.
               Assert.Equal({"Tom|7|Son", "Mia|4|Daughter"}, f.GetListView2().Items.Cast(Of ListViewItem)().Select(Function(i) Texts(i.SubItems)))
           End Sub)
    End Sub

    ''' <summary>LeaseRenewal from its ribbon button, with the one lessee of the one property chosen.</summary>
    Private Shared Function OpenRenewal() As LeaseRenewal
        StartMain(RenewalData).TrigintaTwoButton.RaiseClick()
        Dim r As LeaseRenewal = Child(Of LeaseRenewal)()
        ' Only the unit is picked here. The tests rely on the first lessee, 21, being the one
        ' selected.
        r.UnitNumberBox.SelectedIndex = 0
        Return r
    End Function

    ''' <summary>
    ''' Lessee 21 has a 6-month lease from 2025-01-31 to 2025-07-31 at 900, with deposits of 450 and
    ''' 100.
    ''' </summary>
    Private Shared ReadOnly RenewalData() As String = {
        "INSERT INTO PropertyInfo (Property_Code, Property_ID) VALUES ('Elm', 'P1')",
        "INSERT INTO MemberInfo (Property_ID, Lessee_ID, First_Name, Last_Name) VALUES ('P1', 21, 'Ann', 'Lee')",
        "INSERT INTO LeaseInfo (Lessee_ID, LeaseTerm, StartDate, ExpireDate, RentAmt) VALUES (21, 6, '2025-01-31', '2025-07-31', 900)",
        "INSERT INTO DetailInfo (Lessee_ID, RentAmt, DepositAmt, PetDepositAmt) VALUES (21, 900, 450, 100)"}

    <Fact>
    Public Sub RenewalDatesFollowTheOldLeaseAndTerm()
        Ui(Sub()
               Dim r As LeaseRenewal = OpenRenewal()
               Assert.Equal(New Date(2025, 1, 31), r.OldLeaseStartPicker.Value.Date)
               Assert.Equal(New Date(2025, 7, 31), r.OldLeaseExpirePicker.Value.Date)
               ' The new lease starts one month after the old start, clamped from January 31 to
               ' February 28. It expires on the old expiry date.
               Assert.Equal(New Date(2025, 2, 28), r.NewLeaseStartPicker.Value.Date)
               Assert.Equal(New Date(2025, 7, 31), r.NewLeaseExpirePicker.Value.Date)
           End Sub)
    End Sub

    <Fact>
    Public Sub SaveScheduledRenewal()
        Ui(Sub()
               Dim r As LeaseRenewal = OpenRenewal()
               r.NewRentEdit.Text = "950"
               ' The rent goes up to 950 and is applied at once. The queued No answers the message
               ' shown on save.
               r.ApplyImmediateCheck.Checked = True
               AnswerDialog(DialogResult.No)
               r.SaveButton.PerformClick()
               ' Because the rent was applied at once, both DetailInfo and LeaseInfo hold 950.
               Assert.Equal("950 950", Sql("SELECT d.RentAmt || ' ' || l.RentAmt FROM DetailInfo d, LeaseInfo l WHERE d.Lessee_ID = 21 AND l.Lessee_ID = 21"))
               ' Concatenating with '' turns the stored LeaseApproved value into text, so CDate
               ' can parse it. It is expected to equal today.
               Assert.Equal(Today, CDate(Sql("SELECT '' || LeaseApproved FROM DetailInfo WHERE Lessee_ID = 21")))
               ' After the save, the unit selection is cleared.
               Assert.Equal(-1, r.UnitNumberBox.SelectedIndex)
               ' The untouched deposits were saved as the boxes' currency text and read back as amounts.
               r.PropertyBox.SelectedIndex = 0
               r.UnitNumberBox.SelectedIndex = 0
               ' Format(..., "c") uses the current culture's currency form, so the check holds in
               ' any locale.
               Assert.Equal({Format(950, "c"), Format(450, "c"), Format(100, "c")}, {r.OldRentEdit.Text, r.OldDepositEdit.Text, r.OldPetDepositEdit.Text})
           End Sub)
    End Sub

    <Fact>
    Public Sub CommentCardFillsTheSurveyLists()
        Ui(Sub()
               StartMain().TrigintaFiveButton.RaiseClick()
               Dim c As CommentCard = Child(Of CommentCard)()
               ' Index 1 of the tenant-type list is "Physician". The income list has 7 entries and
               ' the employment list 11.
               Assert.Equal("Physician", c.TenantType.Items(1))
               Assert.Equal(7, c.Income.Items.Count)
               Assert.Equal(11, c.Employ.Items.Count)
           End Sub)
    End Sub

End Class
