''' <summary>
''' Payments, adjustments, charges, monthly credits, users and rights, the cash export and the
''' reminders, each job started from its button on the main window.
''' </summary>
Public Class MoneyTests
    Implements IDisposable

    Private db As String

    Private Shared ReadOnly Charges As String() = {
        "INSERT INTO qryIndividuals (TenantID, Name, LastName) VALUES (8, 'Ann Roe', 'Roe'), (7, 'Jane Doe', 'Doe')",
        "INSERT INTO Fees (FeeID, FeeName, Name, CurrentBalance, Step) VALUES (3, 'Rent', '7', 120, 0), (1, 'Pet', '8', 0, 0), (5, 'Escrow', 'Escrow', 0, 0)",
        "INSERT INTO Charges (ChargeID, FeeID, Amount, Enddate) VALUES (1, 3, 1250, '2024-03-01'), (2, 1, 15, '2024-02-01'), (4, 5, 40, '2024-01-01')"}
    Private Const Credits As String = "INSERT INTO Propertytbl (Pname, CompanyCode) VALUES ('Oak Court', 'OAK'), ('Elm Row', 'ELM');" &
        "INSERT INTO Unittbl (ID, PropertyName, UnitNum, Unit) VALUES (1, 'OAK', '3', 'B'), (2, 'OAK', '3', 'A'), (3, 'ELM', '1', 'A');" &
        "INSERT INTO MRentTbl (ID) VALUES (9), (10)"
    Private Const Cash As String = "INSERT INTO cashaccounts (accountid, accountname, balance) VALUES (1, 'Checking', 500);" &
        "INSERT INTO person (person_uid, PersonName) VALUES (1, 'Jane Doe'); INSERT INTO work_hud (unt_uid, hud) VALUES (1, 'HUD-9');" &
        "INSERT INTO cashtransactions (date, amount, num, memo, transType, displayorder, createdon, accountid, person_uid, unt_uid) VALUES " &
        "('2024-03-10', 125.5, '101', 'rent', '1', 1, '2024-03-10', 1, 1, 1), ('2024-03-12', 40, '102', 'fee', '0', 1, '2024-03-12', 1, 1, 2), ('2024-05-01', 9, '103', 'late', '0', 1, '2024-05-01', 1, 1, 1)"

    ' The main window on a new database holding the rows.
    Private Function Main(ParamArray sql() As String) As Startup
        db = NewDatabase()
        For Each s As String In sql
            Execute(s)
        Next
        Return StartMain(db)
    End Function

    Private Sub Execute(ByVal sql As String)
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & db & ";Journal Mode=Wal"), cmd As New Mono.Data.Sqlite.SqliteCommand(sql, c)
            c.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' The first column of the rows, joined with commas.
    Private Function Query(ByVal sql As String) As String
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & db & ";Journal Mode=Wal"), cmd As New Mono.Data.Sqlite.SqliteCommand(sql, c)
            c.Open()
            Dim r = cmd.ExecuteReader()
            Dim found As New List(Of String)
            While r.Read()
                found.Add(Convert.ToString(r(0)))
            End While
            Return String.Join(",", found)
        End Using
    End Function

    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    Private Shared Function Child(Of T As Form)(ByVal main As Startup) As T
        Return main.MdiChildren.OfType(Of T)().Single()
    End Function

    Private Shared Function Items(ByVal list As IEnumerable) As String()
        Return list.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
    End Function

    ' The item of the bar manager's context menu that HandleMenuItemClick knows by that id's name
    ' (the menus come from the manager's definition file; the item is added when it has none).
    Private Shared Function MenuItem(ByVal main As Startup, ByVal menuName As String, ByVal id As Integer) As DevComponents.DotNetBar.ButtonItem
        Dim menus = main.DotNetBarManager1.ContextMenus
        If menus(menuName) Is Nothing Then menus.Add(New DevComponents.DotNetBar.ButtonItem With {.Name = menuName})
        Dim menu = menus(menuName)
        If menu.SubItems(StringResolver.GetString(id)) Is Nothing Then menu.SubItems.Add(New DevComponents.DotNetBar.ButtonItem With {.Name = StringResolver.GetString(id)})
        Return CType(menu.SubItems(StringResolver.GetString(id)), DevComponents.DotNetBar.ButtonItem)
    End Function

    ' Runs the action on the next modal T once it shows; call it before the action that shows it.
    Private Shared Sub OnDialog(Of T As Form)(ByVal action As Action(Of T))
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Modal)
                                   If f IsNot Nothing Then
                                       timer.Stop()
                                       action(f)
                                   End If
                               End Sub
        timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui(Sub()
               For Each f As Form In Startup.DefInst.MdiChildren
                   f.Close()
               Next
           End Sub)
    End Sub

    <Fact>
    Public Sub PaymentButtonsOpenTheirForms()
        Ui(Sub()
               Dim m = Main()
               m.SecondaryButton.RaiseClick()
               Assert.Same(PaymentForm.GetInstance(), Child(Of PaymentForm)(m))
               m.QuaternaryButton.RaiseClick()
               Assert.True(ViewPayment.DefInstance.Visible)
               ViewPayment.DefInstance.Close()
           End Sub)
    End Sub

    ' ---- Adjustments

    ' The unit list's text column is hidden (GetUnitNumberList), so unit 4 goes into the two lists as that query would put it.
    Private Function OpenAdjustments() As Adjustments
        Dim m = Main("INSERT INTO Tenants (NetID, TenantUnit, whichstatus, Lastname, Firstname) VALUES (7, 4, 1, 'Doe', 'Jane'), (8, 4, 0, 'Roe', 'Ann'), (9, 5, 1, 'Poe', 'Ed')")
        m.TertiaryButton.RaiseClick()
        Dim f = Child(Of Adjustments)(m)
        f.ComboBox1.Items.Add(4)
        f.UnitNumber.Items.Add("4")
        f.UnitNumber.SelectedIndex = 0
        Return f
    End Function

    <Fact>
    Public Sub AdjustmentsListsTheTenantsOfTheUnit()
        Ui(Sub()
               Dim f = OpenAdjustments()
               Assert.Equal({"7", "8"}, Items(f.ListBox3.Items))
               Assert.StartsWith("Doe, Jane", f.AddList.Items(0).ToString())
               Assert.Contains(" Active", f.AddList.Items(0).ToString())
               Assert.Contains(" Inactive", f.AddList.Items(1).ToString())
           End Sub)
    End Sub

    <Fact>
    Public Sub AdjustmentsTotalsThePositiveBalancesByType()
        Ui(Sub()
               Dim f = OpenAdjustments()
               Dim other As String = f.AdjustmentType.Items(1).ToString()
               Dim rows As String() = {StringResolver.GetString(-780229357) & "', 500, ''", StringResolver.GetString(-780229332) & "', 200, ''",
                                       StringResolver.GetString(-780223802) & "', 100, ''", StringResolver.GetString(-780223789) & "', 150, ''", "misc', 90, '" & other & "'"}
               For Each r As String In rows
                   Execute("INSERT INTO Charges (chargesTenantID, chargesProperty, ChargeType, amount, TransactionType) VALUES (7, 4, '" & r & ")")
               Next
               Execute("INSERT INTO Charges (chargesTenantID, chargesProperty, ChargeType, amount, TransactionType) VALUES (7, 5, 'misc', 1000, '" & other & "')")
               f.AddList.SelectedIndex = 0
               Dim money As String = StringResolver.GetString(-780223850)
               Assert.Equal(Format(300D, money), f.Label2_2.Text)
               Assert.Equal(StringResolver.GetString(-780207621), f.Label2_3.Text)
               Assert.Equal(Format(90D, money), f.Label2_0.Text)
               Assert.Equal(Format(390D, money), f.Label2_4.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub AdjustmentsRecalculatesTheTotalPaid()
        Ui(Sub()
               Dim f = OpenAdjustments()
               f.RentPaid.Text = "10"
               f.DepositPaid.Text = "5"
               f.LateCharge.Text = "2.5"
               f.OtherPaid.Text = "0.5"
               Raise(f.OtherPaid, "OnLostFocus", EventArgs.Empty)
               Assert.Equal(Format(18D, StringResolver.GetString(-780223850)), f.TotalPaid.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub AdjustmentsClearResetsThenCancelCloses()
        Ui(Sub()
               Dim f = OpenAdjustments()
               f.AddList.SelectedIndex = 0
               f.RentPaid.Text = "10"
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
        Dim m = Main(Charges)
        m.QuinaryButton.RaiseClick()
        Return Child(Of ApplyCharges)(m)
    End Function

    <Fact>
    Public Sub ApplyChargesListsTenantNamesByLastName()
        Ui(Sub() Assert.Equal({"Please Select a name...", "Jane Doe", "Ann Roe"}, Items(OpenCharges().ComboBox1.Items)))
    End Sub

    <Fact>
    Public Sub ApplyChargesListsTheTenantsFeesAndCharges()
        Ui(Sub()
               Dim f = OpenCharges()
               Assert.Equal(3, f.ListView1.Items.Count)
               f.ComboBox1.SelectedIndex = 1
               Dim row = f.ListView1.Items.Cast(Of ListViewItem)().Single()
               Assert.Equal({"Rent", "1,250.00", "120.00", "0.00", "0.00", "7", ""}, Items(row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text)))
           End Sub)
    End Sub

    <Fact>
    Public Sub EditDialogWritesBackToTheRow()
        Ui(Sub()
               Dim f = OpenCharges()
               f.ListView1.Items(1).Selected = True
               OnDialog(Of dlgCharge)(Sub(d)
                                          d.LateCharge.Text = "12.50"
                                          d.MiscCharge.Text = "3.00"
                                          d.NoticeText.SelectedIndex = 2
                                          d.OKButton.PerformClick()
                                      End Sub)
               Raise(f.ListView1, "OnDoubleClick", EventArgs.Empty)
               Assert.Equal({"12.50", "3.00", "Second Notice"}, {f.ListView1.Items(1).SubItems(3).Text, f.ListView1.Items(1).SubItems(4).Text, f.ListView1.Items(1).SubItems(5).Text})
           End Sub)
    End Sub

    <Fact>
    Public Sub VerifyAllChargesOnlyRowsWithABalance()
        Ui(Sub()
               Dim f = OpenCharges()
               AppState.Balance = 25
               f.MyXPButton2.PerformClick()
               AppState.Balance = 0
               Assert.Equal({"0.00", "0.00", "25.00"}, Items(f.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(3).Text)))
           End Sub)
    End Sub

    <Fact>
    Public Sub SaveLogsTheVerifiedBatchAndCloses()
        Ui(Sub()
               Dim f = OpenCharges()
               f.MyXPButton2.PerformClick()
               f.SaveChanges.PerformClick()
               Assert.True(f.IsDisposed)
               Assert.Equal("Batch Changed Fees to the following Tenants:0", Query("SELECT Activity FROM UserActivtyLogs"))
           End Sub)
    End Sub

    <Fact>
    Public Sub PrintPreviewsTheReportOfTheCheckedRow()
        Ui(Sub()
               Dim f = OpenCharges()
               f.ListView1.Items(0).Checked = True
               Dim shown As String = Nothing
               OnDialog(Of DataEnvironment1)(Sub(d)
                                                 shown = d.Text
                                                 d.Close()
                                             End Sub)
               f.Button1.PerformClick()
               Assert.Equal("EscrowReport.rpt", shown)
           End Sub)
    End Sub

    ' ---- MonthlyCredit

    <Fact>
    Public Sub MonthlyCreditListsProperties()
        Ui(Sub()
               Dim m = Main(Credits)
               m.SenaryButton.RaiseClick()
               Assert.Equal({"Oak Court", "Elm Row"}, Items(Child(Of MonthlyCredit)(m).PropertyBox.Items))
           End Sub)
    End Sub

    <Fact>
    Public Sub MonthlyCreditListsThePropertysUnitsInOrder()
        Ui(Sub()
               Dim m = Main(Credits)
               m.SenaryButton.RaiseClick()
               Dim f = Child(Of MonthlyCredit)(m)
               f.PropertyBox.SelectedIndex = 0
               Assert.Equal({"3 - A", "3 - B"}, Items(f.UnitNumber.Items))
               Assert.Equal({"2", "1"}, Items(f.ComboBox1.Items))
           End Sub)
    End Sub

    <Fact>
    Public Sub MonthlyCreditDeletesTheChosenCredit()
        Ui(Sub()
               Dim m = Main(Credits)
               m.SenaryButton.RaiseClick()
               Dim f = Child(Of MonthlyCredit)(m)
               f.PropertyBox.SelectedIndex = 0
               f.UnitNumber.SelectedIndex = 0
               ' The credit list's query is hidden: the row goes in as UnitNumberchange adds it.
               f.ListView1.Items.Add(New ListViewItem("Senior") With {.Tag = 9})
               f.ListView1.Items(0).Selected = True
               MenuItem(m, StringResolver.GetString(-780238512), -780215997)
               Dim delete = MenuItem(m, StringResolver.GetString(-780238512), -780215969)
               Raise(f.ListView1, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
               AnswerDialog(DialogResult.Yes)
               delete.RaiseClick()
               Assert.Equal("10", Query("SELECT ID FROM MRentTbl"))
           End Sub)
    End Sub

    ' ---- Security

    Private Function OpenSecurity(ByVal modules As String) As Security
        Dim m = Main("INSERT INTO security_tbl (system_id, firstname, surname, username, password, modulelist) VALUES (1, 'Ann', 'Lee', 'alee', '" &
                     StringEncryptor.EncryptTripleDes("pw1") & "', '" & StringEncryptor.EncryptTripleDes(modules) & "'), (2, 'Bob', 'Kay', 'bkay', '', '')")
        m.NonaryButton.RaiseClick()
        Return Child(Of Security)(m)
    End Function

    ' Chooses the user and clicks the Tools menu's item of that id.
    Private Shared Sub UserMenu(ByVal f As Security, ByVal index As Integer, ByVal id As Integer)
        f.ListBox1.SelectedIndex = index
        Raise(f.ListBox1, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
        MenuItem(Startup.DefInst, "Tools", id).RaiseClick()
    End Sub

    <Fact>
    Public Sub SecurityListsUsers()
        Ui(Sub()
               Dim f = OpenSecurity("")
               Assert.Equal({"Ann - Lee", "Bob - Kay"}, Items(f.ListBox1.Items))
               Assert.Equal({"1", "2"}, Items(f.ListBox2.Items))
           End Sub)
    End Sub

    <Fact>
    Public Sub SecurityEditLoadsTheUserAndDecryptsItsRights()
        Ui(Sub()
               Dim f = OpenSecurity("tools_newtenant,tools_modifyusers,")
               UserMenu(f, 0, -780214587)
               Assert.Equal({"Ann", "Lee", "alee", "pw1"}, {f.firstName.Text, f.lastName.Text, f.userName.Text, f.password.Text})
               Assert.Equal({"tools_modifyusers", "tools_newtenant"}, Items(f.ListBox4.Items))
               Assert.True(f.Save_Button.Visible)
           End Sub)
    End Sub

    <Fact>
    Public Sub ModuleListGrantsOnlyTheModulesNamedInIt()
        Ui(Sub()
               Dim f = OpenSecurity("tools_newtenantbenef,tools_modifyowners,")
               UserMenu(f, 0, -780214587)
               Assert.Equal({"tools_modifyowners", "tools_newtenantbenef"}, Items(f.ListBox4.Items))
           End Sub)
    End Sub

    <Fact>
    Public Sub SecurityMovesModulesBetweenTheLists()
        Ui(Sub()
               Dim f = OpenSecurity("")
               f.MyXPButton1.PerformClick()
               Assert.Equal({23, 0}, {f.ListBox4.Items.Count, f.ListBox3.Items.Count})
               f.MyXPButton2.PerformClick()
               Assert.Equal({0, 23}, {f.ListBox4.Items.Count, f.ListBox3.Items.Count})
               f.ListBox3.SelectedItem = "tools_newlease"
               Raise(f.ListBox3, "OnDoubleClick", EventArgs.Empty)
               Assert.Equal({"tools_newlease"}, Items(f.ListBox4.Items))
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
               f.Save_Button.PerformClick()
               Assert.Equal("Anne", Query("SELECT firstname FROM security_tbl WHERE system_id = 1"))
               Assert.Equal("pw2", StringEncryptor.DecryptTripleDes(Query("SELECT password FROM security_tbl WHERE system_id = 1")))
               Assert.Equal("tools_newlease,tools_newtenant,", StringEncryptor.DecryptTripleDes(Query("SELECT modulelist FROM security_tbl WHERE system_id = 1")))
               Assert.False(f.Save_Button.Visible)
           End Sub)
    End Sub

    <Fact>
    Public Sub SecurityDeletesTheChosenUser()
        Ui(Sub()
               Dim f = OpenSecurity("")
               AnswerDialog(DialogResult.Yes)
               UserMenu(f, 1, -780214572)
               Assert.Equal("1", Query("SELECT system_id FROM security_tbl"))
               Assert.Equal({"Ann - Lee"}, Items(f.ListBox1.Items))
           End Sub)
    End Sub

    ' ---- Export

    ' Exports March 2024 into a new folder and returns the file's lines.
    Private Function ExportMarch() As String()
        Dim m = Main(Cash)
        m.ExportButton.RaiseClick()
        Dim f = Child(Of Export)(m)
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        f.FileLocation.Text = folder & "\"
        f.StartingDate.Value = New Date(2024, 3, 1)
        f.EndingDate.Value = New Date(2024, 3, 31)
        AnswerDialog(DialogResult.OK)
        f.ExportButton.PerformClick()
        Assert.True(f.IsDisposed)
        Return IO.File.ReadAllLines(IO.Path.Combine(folder, Format(Now, "MM.dd.yy") & " as of -1.csv"))
    End Function

    <Fact>
    Public Sub ExportWritesThePeriodsTransactionsToTheFolder()
        Ui(Sub()
               Dim lines = ExportMarch()
               Assert.Equal("Type,Num,Date,Name,Memo,Clr,Split,Amount,Balance,Account,Account Balance", lines(0))
               Assert.Equal({"TRANS,,03/12/2024", "TRANS,,03/10/2024"}, lines.Where(Function(l) l.StartsWith("TRANS")).Select(Function(l) l.Substring(0, 17)).ToArray())
           End Sub)
    End Sub

    <Fact>
    Public Sub ExportPutsAmountsAndAccountsUnderTheirHeadings()
        Ui(Sub()
               Dim rows = ExportMarch().Select(Function(l) l.Split(","c)).ToArray()
               Dim heading = rows(0).ToList()
               Dim column = Function(name As String) rows.Skip(1).Select(Function(r) If(r.Length > heading.IndexOf(name), r(heading.IndexOf(name)), "")).Where(Function(v) v <> "").ToArray()
               Assert.Equal({"40.00", "125.50"}, column("Amount"))
               Assert.Equal({"Checking", "HUD-9", "Checking"}, column("Account"))
               Assert.Empty(column("Split"))
               Assert.Empty(column("Balance"))
           End Sub)
    End Sub

    ' ---- ReminderForm

    <Fact>
    Public Sub RemindersLinkTheCommissionDueAfterTheLastUpdate()
        Ui(Sub()
               Dim m = Main()
               AppState.LastUpdate = New Date(2024, 3, 10)
               m.ViewRemindersToolStripMenuItem.PerformClick()
               AppState.LastUpdate = Nothing
               Dim link = Child(Of ReminderForm)(m).XpReminderBox.Controls("RemLink0")
               Assert.Equal("Monthly commission payment pending for April 2024: Click here to make payment", link.Text)
               Assert.Equal("PayCommission", link.Tag)
           End Sub)
    End Sub

    <Fact>
    Public Sub ReminderLinkOpensApplyCharges()
        Ui(Sub()
               Dim m = Main()
               m.ViewRemindersToolStripMenuItem.PerformClick()
               Dim f = Child(Of ReminderForm)(m)
               ' The links of pending charges come from saved queries no file holds: the form's own builder adds one.
               GetType(ReminderForm).GetMethod("LoadReminderName", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, New Object() {1, 2, "Recurring Charges", "ApplyCharges"})
               Dim link = CType(f.XpReminderBox.Controls("RemLink1"), LinkLabel)
               GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
               Assert.NotNull(Child(Of ApplyCharges)(m))
           End Sub)
    End Sub

End Class
