''' <summary>
''' Payments, adjustments, charges, monthly credits, users and rights, the cash export and the
''' reminders, each job started from its button on the main window.
''' </summary>
Public Class MoneyTests

    ''' <summary>
    ''' Tenant 7 is Jane Doe and tenant 8 is Ann Roe. Each of three fees has one charge, and a fee's
    ''' Name holds the tenant id as text, so Rent belongs to tenant 7.
    ''' </summary>
    Private Shared ReadOnly Charges As String() = {
        "INSERT INTO qryIndividuals (TenantID, Name, LastName) VALUES (8, 'Ann Roe', 'Roe'), (7, 'Jane Doe', 'Doe')",
        "INSERT INTO Fees (FeeID, FeeName, Name, CurrentBalance, Step) VALUES (3, 'Rent', '7', 120, 0), (1, 'Pet', '8', 0, 0), (5, 'Escrow', '9', 0, 0)",
        "INSERT INTO Charges (ChargeID, FeeID, Amount, Enddate) VALUES (1, 3, 1250, '2024-03-01'), (2, 1, 15, '2024-02-01'), (4, 5, 40, '2024-01-01')"}
    ''' <summary>
    ''' Oak Court has units 3-B (ID 1) and 3-A (ID 2), and Elm Row has one unit. MRentTbl starts
    ''' with credits 9 and 10.
    ''' </summary>
    Private Const Credits As String = "INSERT INTO Propertytbl (Pname, CompanyCode) VALUES ('Oak Court', 'OAK'), ('Elm Row', 'ELM');" &
        "INSERT INTO Unittbl (ID, PropertyName, UnitNum, Unit) VALUES (1, 'OAK', '3', 'B'), (2, 'OAK', '3', 'A'), (3, 'ELM', '1', 'A');" &
        "INSERT INTO MRentTbl (ID) VALUES (9), (10)"
    ''' <summary>
    ''' One Checking account has three transactions: two in March (10th for 125.5, 12th for 40) and
    ''' one in May that a March export must leave out.
    ''' </summary>
    Private Const Cash As String = "INSERT INTO cashaccounts (accountid, accountname, balance) VALUES (1, 'Checking', 500);" &
        "INSERT INTO person (person_uid, PersonName) VALUES (1, 'Jane Doe'); INSERT INTO work_hud (unt_uid, hud) VALUES (1, 'HUD-9');" &
        "INSERT INTO cashtransactions (date, amount, num, memo, transType, displayorder, createdon, accountid, person_uid, unt_uid) VALUES " &
        "('2024-03-10', 125.5, '101', 'rent', '1', 1, '2024-03-10', 1, 1, 1), ('2024-03-12', 40, '102', 'fee', '0', 1, '2024-03-12', 1, 1, 2), ('2024-05-01', 9, '103', 'late', '0', 1, '2024-05-01', 1, 1, 1)"

    <Fact>
    Public Sub PaymentButtonsOpenTheirForms()
        Ui(Sub()
               Dim m = StartMain()
               ' SecondaryButton opens the same PaymentForm instance that GetInstance returns.
               ' QuaternaryButton shows ViewPayment's default instance, which is closed here so it
               ' does not carry over.
               m.SecondaryButton.RaiseClick()
               Assert.Same(PaymentForm.GetInstance(), Child(Of PaymentForm)())
               m.QuaternaryButton.RaiseClick()
               Assert.True(ViewPayment.DefInstance.Visible)
               ViewPayment.DefInstance.Close()
           End Sub)
    End Sub

    ' ---- Adjustments

    ' The unit list's text column is hidden (GetUnitNumberList), so unit 4 goes into the two lists as that query would put it.
    Private Function OpenAdjustments() As Adjustments
        ' Tenants 7 and 8 live in unit 4 and tenant 9 in unit 5, so choosing unit 4 should list
        ' only 7 and 8.
        StartMain("INSERT INTO Tenants (NetID, TenantUnit, whichstatus, Lastname, Firstname) VALUES (7, 4, 1, 'Doe', 'Jane'), (8, 4, 0, 'Roe', 'Ann'), (9, 5, 1, 'Poe', 'Ed')").TertiaryButton.RaiseClick()
        Dim f = Child(Of Adjustments)()
        f.ComboBox1.Items.Add(4)
        f.UnitNumber.Items.Add("4")
        f.UnitNumber.SelectedIndex = 0
        Return f
    End Function

    <Fact>
    Public Sub AdjustmentsListsTheTenantsOfTheUnit()
        Ui(Sub()
               Dim f = OpenAdjustments()
               ' ListBox3 holds the NetIDs. AddList shows "Last, First" with Active for
               ' whichstatus 1 and Inactive for 0.
               Assert.Equal("7|8", Texts(f.ListBox3.Items))
               Assert.StartsWith("Doe, Jane", f.AddList.Items(0).ToString())
               Assert.Contains(" Active", f.AddList.Items(0).ToString())
               Assert.Contains(" Inactive", f.AddList.Items(1).ToString())
           End Sub)
    End Sub

    <Fact>
    Public Sub AdjustmentsClearResetsThenCancelCloses()
        Ui(Sub()
               Dim f = OpenAdjustments()
               f.AddList.SelectedIndex = 0
               f.RentPaid.Text = "10"
               ' Command2 has two states: while a tenant is being edited it reads CLEAR and resets
               ' the fields, and after that it reads CANCEL and closes the form.
               Assert.Equal("CLEAR", f.Command2.Text)
               f.Command2.PerformClick()
               Assert.Equal(StringResolver.GetString(-780207621), f.RentPaid.Text)
               Assert.Equal("CANCEL", f.Command2.Text)
               f.Command2.PerformClick()
               Assert.True(f.IsDisposed)
           End Sub)
    End Sub

    ' ---- ApplyCharges and dlgCharge

    Private Function OpenCharges() As ApplyCharges
        ' QuinaryButton opens ApplyCharges over the Charges rows.
        StartMain(Charges).QuinaryButton.RaiseClick()
        Return Child(Of ApplyCharges)()
    End Function

    <Fact>
    Public Sub ApplyChargesListsTenantNamesByLastName()
        ' The list opens with a prompt, followed by tenants ordered by last name, so Doe comes
        ' before Roe.
        Ui(Sub() Assert.Equal("Please Select a name...|Jane Doe|Ann Roe", Texts(OpenCharges().ComboBox1.Items)))
    End Sub

    <Fact>
    Public Sub ApplyChargesListsTheTenantsFeesAndCharges()
        Ui(Sub()
               Dim f = OpenCharges()
               ' With no tenant chosen, all three charges show. Choosing Jane Doe (tenant 7)
               ' leaves only the Rent row: amount 1250, balance 120, two zero charge columns, then
               ' '7' in the column the dialog writes notices to, and an empty date.
               Assert.Equal(3, f.ListView1.Items.Count)
               f.ComboBox1.SelectedIndex = 1
               Dim row = f.ListView1.Items.Cast(Of ListViewItem)().Single()
               Assert.Equal("Rent|1,250.00|120.00|0.00|0.00|7|", Texts(row.SubItems))
           End Sub)
    End Sub

    <Fact>
    Public Sub EditDialogWritesBackToTheRow()
        Ui(Sub()
               Dim f = OpenCharges()
               f.ListView1.Items(1).Selected = True
               ' The dialog actions are set up before the double-click that opens dlgCharge.
               ' Subitems 3 and 4 take the late and misc charges, and 5 takes the notice.
               OnDialog(Of dlgCharge)(Sub(d)
                                          d.LateCharge.Text = "12.50"
                                          d.MiscCharge.Text = "3.00"
                                          d.NoticeText.SelectedIndex = 2
                                          d.OKButton.PerformClick()
                                      End Sub)
               Raise(f.ListView1, "OnDoubleClick", EventArgs.Empty)
               Assert.Equal({"12.50", "3.00", "Second Notice"}, {f.ListView1.Items(1).SubItems(3).Text, f.ListView1.Items(1).SubItems(4).Text, f.ListView1.Items(1).SubItems(5).Text})
               ' A row whose notice is not in the list: OK without choosing one keeps it and writes the rest.
               f.ListView1.Items(0).Selected = True
               Dim notice As String = f.ListView1.Items(0).SubItems(5).Text, dateText As String = Nothing
               OnDialog(Of dlgCharge)(Sub(d)
                                          d.EffDate.Value = New Date(2025, 3, 1)
                                          dateText = d.EffDate.Text
                                          d.OKButton.PerformClick()
                                          d.Close()
                                      End Sub)
               Raise(f.ListView1, "OnDoubleClick", EventArgs.Empty)
               ' The notice column keeps its old text, and the date column takes the date picker's
               ' text.
               Assert.Equal({notice, dateText}, {f.ListView1.Items(0).SubItems(5).Text, f.ListView1.Items(0).SubItems(6).Text})
           End Sub)
    End Sub

    <Fact>
    Public Sub VerifyAllChargesOnlyRowsWithABalance()
        Ui(Sub()
               Dim f = OpenCharges()
               ' AppState.Balance is shared, so it is set to 0 right after the click to keep later
               ' tests from seeing 25. Only the one row whose fee has a current balance, Rent with
               ' 120, shows 25.00.
               AppState.Balance = 25
               f.MyXPButton2.PerformClick()
               AppState.Balance = 0
               Assert.Equal("0.00|0.00|25.00", Texts(f.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(3).Text)))
           End Sub)
    End Sub

    <Fact>
    Public Sub SaveLogsTheVerifiedBatchAndCloses()
        Ui(Sub()
               Dim f = OpenCharges()
               f.MyXPButton2.PerformClick()
               ' Save after verify closes the form and logs a single activity row with this text.
               f.SaveChanges.PerformClick()
               Assert.True(f.IsDisposed)
               Assert.Equal("Batch Changed Fees to the following Tenants:0", Sql("SELECT Activity FROM UserActivtyLogs"))
           End Sub)
    End Sub

    <Fact>
    Public Sub PrintPreviewsTheReportOfTheCheckedRow()
        Ui(Sub()
               Dim f = OpenCharges()
               ' Checking row 0 and pressing Button1 previews EscrowReport.rpt, so the report
               ' follows the checked row's fee. The title of DataEnvironment1 carries the report
               ' name.
               f.ListView1.Items(0).Checked = True
               Dim shown As String = Nothing
               OnDialog(Of DataEnvironment1)(Sub(d) shown = d.Text)
               f.Button1.PerformClick()
               Assert.Equal("EscrowReport.rpt", shown)
           End Sub)
    End Sub

    ' ---- MonthlyCredit

    <Fact>
    Public Sub MonthlyCreditListsProperties()
        Ui(Sub()
               StartMain(Credits).SenaryButton.RaiseClick()
               ' Property names appear in the order they were inserted.
               Assert.Equal("Oak Court|Elm Row", Texts(Child(Of MonthlyCredit)().PropertyBox.Items))
           End Sub)
    End Sub

    <Fact>
    Public Sub MonthlyCreditListsThePropertysUnitsInOrder()
        Ui(Sub()
               StartMain(Credits).SenaryButton.RaiseClick()
               Dim f = Child(Of MonthlyCredit)()
               f.PropertyBox.SelectedIndex = 0
               ' Oak Court's units are listed by number and then letter, so 3-A comes before 3-B.
               ' ComboBox1 holds their IDs at the same positions, 2 then 1, and Elm Row's unit is
               ' left out.
               Assert.Equal("3 - A|3 - B", Texts(f.UnitNumber.Items))
               Assert.Equal("2|1", Texts(f.ComboBox1.Items))
           End Sub)
    End Sub

    <Fact>
    Public Sub MonthlyCreditDeletesTheChosenCredit()
        Ui(Sub()
               Dim m = StartMain(Credits)
               m.SenaryButton.RaiseClick()
               Dim f = Child(Of MonthlyCredit)()
               f.PropertyBox.SelectedIndex = 0
               f.UnitNumber.SelectedIndex = 0
               ' The credit list's query is hidden: the row goes in as UnitNumberchange adds it.
               f.ListView1.Items.Add(New ListViewItem("Senior") With {.Tag = 9})
               f.ListView1.Items(0).Selected = True
               ' The right-click opens the list's context menu, and the Yes answer is queued
               ' before the delete item confirms. The credit whose Tag is 9 is removed and 10
               ' remains.
               Raise(f.ListView1, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
               AnswerDialog(DialogResult.Yes)
               m.DotNetBarManager1.ContextMenus(StringResolver.GetString(-780238512)).SubItems(StringResolver.GetString(-780215969)).RaiseClick()
               Assert.Equal("10", Sql("SELECT ID FROM MRentTbl"))
           End Sub)
    End Sub

    ' ---- Security

    Private Function OpenSecurity(ByVal modules As String) As Security
        ' User 1's password and module list are stored TripleDES-encrypted, as the form reads
        ' them; user 2 has empty ones.
        StartMain("INSERT INTO security_tbl (system_id, firstname, surname, username, password, modulelist) VALUES (1, 'Ann', 'Lee', 'alee', '" &
                  StringEncryptor.EncryptTripleDes("pw1") & "', '" & StringEncryptor.EncryptTripleDes(modules) & "'), (2, 'Bob', 'Kay', 'bkay', '', '')").NonaryButton.RaiseClick()
        Return Child(Of Security)()
    End Function

    ' Chooses the user and clicks the shipped Tools menu's item of that id.
    Private Shared Sub UserMenu(ByVal f As Security, ByVal index As Integer, ByVal id As Integer)
        f.ListBox1.SelectedIndex = index
        ' The user is chosen and right-clicked before the menu item is clicked, as a user would do
        ' it.
        Raise(f.ListBox1, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
        Startup.DefInst.DotNetBarManager1.ContextMenus("Tools").SubItems(StringResolver.GetString(id)).RaiseClick()
    End Sub

    <Fact>
    Public Sub SecurityListsUsers()
        Ui(Sub()
               Dim f = OpenSecurity("")
               ' ListBox1 shows "first - surname", and ListBox2 holds the matching system_id at
               ' the same index.
               Assert.Equal("Ann - Lee|Bob - Kay", Texts(f.ListBox1.Items))
               Assert.Equal("1|2", Texts(f.ListBox2.Items))
           End Sub)
    End Sub

    <Fact>
    Public Sub SecurityEditLoadsTheUserAndDecryptsItsRights()
        Ui(Sub()
               Dim f = OpenSecurity("tools_newtenantbenef,tools_modifyusers,")
               UserMenu(f, 0, -780214587)
               Assert.Equal({"Ann", "Lee", "alee", "pw1"}, {f.firstName.Text, f.lastName.Text, f.userName.Text, f.password.Text})
               ' Only whole names count: tools_newtenantbenef grants no tools_newtenant.
               Assert.Equal("tools_modifyusers|tools_newtenantbenef", Texts(f.ListBox4.Items))
               Assert.True(f.Save_Button.Visible)
           End Sub)
    End Sub

    <Fact>
    Public Sub SecurityMovesModulesBetweenTheLists()
        Ui(Sub()
               Dim f = OpenSecurity("")
               ' MyXPButton1 moves all 23 modules into ListBox4 and MyXPButton2 moves them all
               ' back. A double-click moves one module either way.
               f.MyXPButton1.PerformClick()
               Assert.Equal({23, 0}, {f.ListBox4.Items.Count, f.ListBox3.Items.Count})
               f.MyXPButton2.PerformClick()
               Assert.Equal({0, 23}, {f.ListBox4.Items.Count, f.ListBox3.Items.Count})
               f.ListBox3.SelectedItem = "tools_newlease"
               Raise(f.ListBox3, "OnDoubleClick", EventArgs.Empty)
               Assert.Equal("tools_newlease", Texts(f.ListBox4.Items))
               f.ListBox4.SelectedIndex = 0
               Raise(f.ListBox4, "OnDoubleClick", EventArgs.Empty)
               Assert.Equal({0, 23}, {f.ListBox4.Items.Count, f.ListBox3.Items.Count})
           End Sub)
    End Sub

    <Fact>
    Public Sub SecuritySavesTheUserEncrypted()
        Ui(Sub()
               Dim f = OpenSecurity("tools_newtenant,")
               UserMenu(f, 0, -780214587)
               f.firstName.Text = "Anne"
               f.password.Text = "pw2"
               f.ListBox3.SelectedItem = "tools_newlease"
               Raise(f.ListBox3, "OnDoubleClick", EventArgs.Empty)
               ' Saving writes the first name, the encrypted new password and the encrypted module
               ' list. In that list each module is followed by a comma, and tools_newlease sorts
               ' before tools_newtenant. Save_Button is hidden afterwards.
               f.Save_Button.PerformClick()
               Assert.Equal("Anne", Sql("SELECT firstname FROM security_tbl WHERE system_id = 1"))
               Assert.Equal("pw2", StringEncryptor.DecryptTripleDes(Sql("SELECT password FROM security_tbl WHERE system_id = 1")))
               Assert.Equal("tools_newlease,tools_newtenant,", StringEncryptor.DecryptTripleDes(Sql("SELECT modulelist FROM security_tbl WHERE system_id = 1")))
               Assert.False(f.Save_Button.Visible)
           End Sub)
    End Sub

    <Fact>
    Public Sub SecurityDeletesTheChosenUser()
        Ui(Sub()
               Dim f = OpenSecurity("")
               ' Yes is queued before the delete item asks for confirmation. Deleting Bob (index
               ' 1, id 2) leaves user 1 in both the table and the refreshed list.
               AnswerDialog(DialogResult.Yes)
               UserMenu(f, 1, -780214572)
               Assert.Equal("1", Sql("SELECT system_id FROM security_tbl"))
               Assert.Equal("Ann - Lee", Texts(f.ListBox1.Items))
           End Sub)
    End Sub

    ' ---- Export

    ' Exports March 2024 into a new folder and returns the file's lines.
    Private Function ExportMarch() As String()
        StartMain(Cash).ExportButton.RaiseClick()
        Dim f = Child(Of Export)()
        ' A new GUID-named folder keeps each run's file apart from the others.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        f.FileLocation.Text = folder & "\"
        f.StartingDate.Value = New Date(2024, 3, 1)
        f.EndingDate.Value = New Date(2024, 3, 31)
        ' OK answers the message shown when the export is done.
        AnswerDialog(DialogResult.OK)
        f.ExportButton.PerformClick()
        Assert.True(f.IsDisposed)
        ' The file is named from today's date as MM.dd.yy, followed by " as of -1.csv".
        Return IO.File.ReadAllLines(IO.Path.Combine(folder, Format(Now, "MM.dd.yy") & " as of -1.csv"))
    End Function

    <Fact>
    Public Sub ExportWritesThePeriodsTransactionsToTheFolder()
        Ui(Sub()
               Dim lines = ExportMarch()
               Assert.Equal("Type,Num,Date,Name,Memo,Clr,Split,Amount,Balance,Account,Account Balance", lines(0))
               ' Only the two March transactions appear, the 12th before the 10th; the May one is
               ' left out.
               Assert.Equal({"TRANS,,03/12/2024", "TRANS,,03/10/2024"}, lines.Where(Function(l) l.StartsWith("TRANS")).Select(Function(l) l.Substring(0, 17)).ToArray())
           End Sub)
    End Sub

    <Fact>
    Public Sub ExportPutsAmountsAndAccountsUnderTheirHeadings()
        Ui(Sub()
               Dim rows As New List(Of String())
               Using csv As New FileIO.TextFieldParser(New IO.StringReader(String.Join(vbLf, ExportMarch()))) With {.HasFieldsEnclosedInQuotes = True}
                   csv.SetDelimiters(",")
                   While Not csv.EndOfData
                       rows.Add(csv.ReadFields())
                   End While
               End Using
               Dim heading = rows(0).ToList()
               ' For each data row, takes the field under the named heading, counts a row too
               ' short to reach it as "", and drops the blanks.
               Dim column = Function(name As String) rows.Skip(1).Select(Function(r) If(r.Length > heading.IndexOf(name), r(heading.IndexOf(name)), "")).Where(Function(v) v <> "").ToArray()
               ' The amounts come out with two decimals and the 12th first. Both rows are marked
               ' C, the unit's HUD number appears between the two Checking entries, and Split and
               ' Balance are empty in every row.
               Assert.Equal({"40.00", "125.50"}, column("Amount"))
               Assert.Equal({"C", "C"}, column("Clr"))
               Assert.Equal({"Checking", "HUD-9", "Checking"}, column("Account"))
               Assert.Empty(column("Split"))
               Assert.Empty(column("Balance"))
           End Sub)
    End Sub

    ' ---- ReminderForm

    <Fact>
    Public Sub RemindersLinkTheCommissionDueAfterTheLastUpdate()
        Ui(Sub()
               Dim m = StartMain()
               ' A last update on 10 March 2024 makes the April 2024 commission pending.
               ' LastUpdate is shared, so it is cleared right after the menu click.
               AppState.LastUpdate = New Date(2024, 3, 10)
               m.ViewRemindersToolStripMenuItem.PerformClick()
               AppState.LastUpdate = Nothing
               Dim link = Child(Of ReminderForm)().XpReminderBox.Controls("RemLink0")
               Assert.Equal("Monthly commission payment pending for April 2024: Click here to make payment", link.Text)
               Assert.Equal("PayCommission", link.Tag)
               Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(CType(link, LinkLabel).Links(0)))
               Dim shown = Application.OpenForms.OfType(Of ToWPM)().Single()
               ' The PayCommission link opens a ToWPM form, which is closed so it does not outlive
               ' the test.
               shown.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub ReminderLinkOpensApplyCharges()
        Ui(Sub()
               StartMain().ViewRemindersToolStripMenuItem.PerformClick()
               Dim f = Child(Of ReminderForm)()
               ' The links of pending charges come from saved queries no file holds: the form's own builder adds one.
               Raise(f, "LoadReminderName", 1, 2, "Recurring Charges", "ApplyCharges")
               Dim link = CType(f.XpReminderBox.Controls("RemLink1"), LinkLabel)
               ' A link whose last argument is "ApplyCharges" opens the ApplyCharges form when
               ' clicked.
               Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
               Assert.NotNull(Child(Of ApplyCharges)())
           End Sub)
    End Sub

End Class
