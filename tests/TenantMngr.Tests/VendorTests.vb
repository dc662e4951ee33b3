''' <summary>Vendors, inventory, purchase orders and work orders, each job started from its ribbon button.</summary>
Public Class VendorTests

    Private Const Vendors As String = "INSERT INTO Vendors (ID, CompanyName, VendorName, Phone, NoteDebt, CurrentDebt) VALUES (1, 'Acme', 'Ann', '555-0101', '0', 12), (2, 'Acme', 'Bob', '555-0102', '0', '0'), (3, 'Zenith', 'Cy', '555-0103', '0', '0')"
    Private Const Items As String = "INSERT INTO tblInventory (InventoryID, ProductName, Category, Supplier, Description, Quantity) VALUES (1, 'Hammer', 'Tools', 4, 'claw', 1200), (2, 'Hammer', 'Tools', 4, 'sledge', 3)"
    Private Const Suppliers As String = "INSERT INTO tblSupplier (SupplierID, SupplierName) VALUES (4, 'Hardware Co')"
    Private Shared ReadOnly Order As String() = {
        "INSERT INTO tblPurchaseOrder (strPONumber, ""Customer ID"", Amount, dateAdded, dateRequired, Auto_Id) VALUES ('7', 4, 231.5, '2024-03-05', '2024-03-20', 1), ('8', 4, 10, '2024-03-06', '2024-03-21', 2)",
        "INSERT INTO tblPurchaseOrderItem (strPONumber) VALUES ('7'), ('7'), ('8')",
        "INSERT INTO tblCustomer (strID, strCustName) VALUES ('4', 'Oak LLC')",
        "INSERT INTO data_property (propertyid, placeno, year, active, address1, address2, city, state, zip, phone, fax) VALUES (3, 'Oak', 2024, '1', '12 Oak St', '', 'Springfield', 'IL', '62701', '555-0100', '')",
        "INSERT INTO data_vendor (vendorId, vendorName, active) VALUES (1, 'Acme', '1')",
        "INSERT INTO data_vendor (vendorId, vendorName, active, vendorPno, vendorAdd1, vendorAdd2, city, state, zip, Description, salesTax, other, shipping, propertyId, shippedVia, Terms, fOB, orderDate, priority, activeFlag) VALUES (7, 'PO-7', '0', 1, '1 Main St', '', 'Springfield', 'IL', '62701', 'Paint', 8.25, 5, 10, 3, 'Net 30', 'Ground', 'Origin', '2024-03-05', 2, 1)",
        "INSERT INTO data_vendorItem (vendorId, itemId, Description, price, unit, amount) VALUES (7, 'Bolt', 'steel bolt', 50, 2, 100), (7, 'Nut', 'hex nut', 50, 2, 100)",
        "INSERT INTO data_company (companyName, address1, address2, city, state, zip) VALUES ('Oak Mgmt', '9 Elm St', '', 'Springfield', 'IL', '62701')",
        "INSERT INTO Inventory (InventoryId, ItemName, Description, Price, Toss) VALUES (1, 'Bolt', 'steel bolt', 50, 1), (2, 'Nut', 'hex nut', 2.5, 2)"}
    Private Shared ReadOnly WorkOrders As String() = {
        "INSERT INTO Contacts (ContactID, Company, PropertyID, PropGuid) VALUES (1, 'Oak LLC', 12, 'X')",
        "INSERT INTO Workorders (WorkOrderID, PropertyID, RoutineCode, Called, DoNotExceed, ClientContactID) VALUES (5, 1, 'Routine A', '2024-03-05', '2024-04-01', 1), (6, 0, 'Routine B', '2024-03-06', '2024-04-02', 1)",
        "INSERT INTO WorkOrderScope (WorkOrderNumID) VALUES (5), (5), (6)"}

    ' ---- ManageVendor and VendorForm

    <Fact>
    Public Sub VendorListShowsEveryVendor()
        Ui(Sub()
               StartMain(Vendors).AddVendorButton.RaiseClick()
               Dim f = Child(Of ManageVendor)()
               Assert.Equal(3, f.VendorGrid.Rows.Count)
               Assert.Equal("Acme|Ann|555-0101|0|12", Texts(f.VendorGrid.Rows(0).Cells))
               f.CloseButton.PerformClick()
               Assert.True(f.IsDisposed)
           End Sub)
    End Sub

    <Fact>
    Public Sub VendorOpensInVendorFormAndCancels()
        Ui(Sub()
               StartMain(Vendors).AddVendorButton.RaiseClick()
               ClickLink(Child(Of ManageVendor)().VendorGrid, 2)
               Dim v = VendorForm.GetInstance()
               Assert.True(v.Visible)
               Assert.Equal("3", v.Tag.ToString())
               Assert.Equal("Edit Vendor  ", v.Text)
               v.CancelButton.PerformClick()
               Assert.True(v.IsDisposed)
           End Sub)
    End Sub

    <Fact>
    Public Sub AddVendorOpensANewVendorForm()
        Ui(Sub()
               StartMain(Vendors).AddVendorButton.RaiseClick()
               Child(Of ManageVendor)().ShowAllButton.PerformClick()
               Assert.True(VendorForm.GetInstance().Visible)
               Assert.Equal("New Vendor  ", VendorForm.GetInstance().Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub DeleteVendorRemovesEveryVendorOfThatCompany()
        Ui(Sub()
               StartMain(Vendors).AddVendorButton.RaiseClick()
               Dim f = Child(Of ManageVendor)()
               f.VendorGrid.CurrentCell = f.VendorGrid.Rows(1).Cells(0)
               AnswerDialog(DialogResult.Yes)
               f.DeleteButton.PerformClick()
               Assert.Equal("3", Sql("SELECT ID FROM Vendors ORDER BY ID"))
               Assert.Equal(1, f.VendorGrid.Rows.Count)
           End Sub)
    End Sub

    ' ---- ManageInventory

    <Fact>
    Public Sub InventoryListShowsItemsWithTheirSupplier()
        Ui(Sub()
               StartMain(Items, Suppliers).ManageInventoryButton.RaiseClick()
               Dim f = Child(Of ManageInventory)()
               Assert.Equal("Hammer|Tools|Hardware Co|claw|1,200", Texts(f.InventoryGrid.Rows(0).Cells))
               Assert.Equal(2, f.InventoryGrid.Rows.Count)
           End Sub)
    End Sub

    <Fact>
    Public Sub InventoryItemOpensInAccountSetup()
        Ui(Sub()
               StartMain(Items, Suppliers).ManageInventoryButton.RaiseClick()
               ClickLink(Child(Of ManageInventory)().InventoryGrid, 1)
               Assert.True(AccountSetup.DefInst.Visible)
               Assert.Equal("2", AccountSetup.DefInst.Tag)
           End Sub)
    End Sub

    <Fact>
    Public Sub NewInventoryItemOpensAccountSetupEmpty()
        Ui(Sub()
               StartMain(Items, Suppliers).ManageInventoryButton.RaiseClick()
               Child(Of ManageInventory)().ButtonCenter.PerformClick()
               Assert.True(AccountSetup.DefInst.Visible)
               Assert.Equal(0, AccountSetup.DefInst.Tag)
           End Sub)
    End Sub

    <Fact>
    Public Sub DeleteInventoryRemovesEveryItemOfThatName()
        Ui(Sub()
               StartMain(Items, Suppliers, "INSERT INTO tblInventory (InventoryID, ProductName, Category, Supplier, Description, Quantity) VALUES (3, 'Saw', 'Tools', 4, 'hand', 2)").ManageInventoryButton.RaiseClick()
               Dim f = Child(Of ManageInventory)()
               f.InventoryGrid.CurrentCell = f.InventoryGrid.Rows(0).Cells(0)
               AnswerDialog(DialogResult.Yes)
               f.ButtonLeft.PerformClick()
               Assert.Equal("3", Sql("SELECT InventoryID FROM tblInventory"))
               Assert.Equal("Saw|Tools|Hardware Co|hand|2", Texts(f.InventoryGrid.Rows(0).Cells))
           End Sub)
    End Sub

    ' ---- ManagePurchaseOrder, PurchaseOrderForm and AddItem

    Private Shared Function OpenOrder() As PurchaseOrderForm
        StartMain(Order).ManagePOButton.RaiseClick()
        ClickLink(Child(Of ManagePurchaseOrder)().DataGridView1, 0)
        Return Child(Of PurchaseOrderForm)()
    End Function

    <Fact>
    Public Sub PurchaseOrderListShowsTheCustomerName()
        Ui(Sub()
               StartMain(Order).ManagePOButton.RaiseClick()
               Assert.Equal("7|4|Oak LLC|Mar 5, 2024|Mar 20, 2024", Texts(Child(Of ManagePurchaseOrder)().DataGridView1.Rows(0).Cells))
           End Sub)
    End Sub

    <Fact>
    Public Sub CreatePurchaseOrderOpensAFormWithTheLists()
        Ui(Sub()
               StartMain(Order).ManagePOButton.RaiseClick()
               Child(Of ManagePurchaseOrder)().Button2.PerformClick()
               Dim f = Child(Of PurchaseOrderForm)()
               Assert.Equal(0, f.Tag)
               Assert.Equal("Select a Vendor|Acme", Texts(f.VendorNameList.Items))
               Assert.Equal("Oak (2024)", Texts(f.PropertyCombo.Items))
               Assert.Equal(0, f.ListView1.Items.Count)
           End Sub)
    End Sub

    <Fact>
    Public Sub DeletePurchaseOrderRemovesItsItemsAndLeavesTheOtherOrder()
        Ui(Sub()
               StartMain(Order).ManagePOButton.RaiseClick()
               Dim f = Child(Of ManagePurchaseOrder)()
               f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
               AnswerDialog(DialogResult.Yes)
               f.Button3.PerformClick()
               Assert.Equal("8", Sql("SELECT strPONumber FROM tblPurchaseOrder"))
               Assert.Equal("8", Sql("SELECT strPONumber FROM tblPurchaseOrderItem"))
               Assert.Equal(1, f.DataGridView1.Rows.Count)
           End Sub)
    End Sub

    <Fact>
    Public Sub OpenPurchaseOrderLoadsItAndTotalsTaxShippingAndOther()
        Ui(Sub()
               Dim f = OpenOrder()
               Assert.Equal("PO-7", f._AddText_8.Text)
               Assert.Equal("Acme", f.VendorNameList.SelectedItem)
               Assert.Equal("Oak (2024)", f.PropertyCombo.SelectedItem)
               Assert.Equal("1 Main St", f._AddText_1.Text)
               Assert.Equal(2, f.ListView1.Items.Count)
               ' 200.00 of items, 8.25% tax (16.50), shipping 10 and other 5
               Assert.Equal("231.50", f._AddText_16.Text)
               f.Button1.PerformClick()
               Assert.True(f.IsDisposed)
           End Sub)
    End Sub

    <Fact>
    Public Sub BalanceCountsTheTaxWhenShippingChanges()
        Ui(Sub()
               Dim f = OpenOrder()
               f.ShippingText.Text = "20"
               Raise(f.ShippingText, "OnLostFocus", EventArgs.Empty)
               Assert.Equal("241.50", f._AddText_16.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub CopyAndExitShowsTheOrderAsHtml()
        Ui(Sub()
               Dim f = OpenOrder()
               ' A line as the form adds it from AccountSetup: its unit is the word Each.
               f.ListView1.Items.Add(New ListViewItem(New String() {"Kit", "tool kit", "40.00", "Each", "40.00"}))
               f.Button3.PerformClick()
               Dim viewer = Application.OpenForms.Cast(Of Form)().Single(Function(w) w.Text = "VendorAddForm")
               viewer.Close()
               For Each part In {"<TD><font size='2'>Nut</font></TD>", "Item Total: 240.00", "Sale tax: 19.80", "Order total: 231.50", "Order No: PO-7", "Ship To: Oak", "Bill To: Oak Mgmt", "Vendor: Acme"}
                   Assert.Contains(part, AppState.ReportFolder)
               Next
               Assert.True(f._AddCheck_0.Checked)
           End Sub)
    End Sub

    <Fact>
    Public Sub ItemListPopsUpTheSharedMenu()
        Ui(Sub()
               Dim f = OpenOrder()
               Dim menu = CType(Startup.DefInst.GetDotNetBarManager1().ContextMenus("mainmultimenu"), DevComponents.DotNetBar.ButtonItem)
               menu.Displayed = True
               Raise(f.ListView1, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
               Assert.False(menu.Displayed)
           End Sub)
    End Sub

    ''' <summary>Clicks the entry of PurchaseOrderForm's item menu through the main window's bar manager.</summary>
    Private Shared Sub ClickItemMenu(ByVal entry As String)
        Startup.DefInst.DotNetBarManager1.ContextMenus("mainmultimenu").SubItems(entry).RaiseClick()
    End Sub

    <Fact>
    Public Sub ItemMenuAddsALineAndRecomputesTheBalance()
        Ui(Sub()
               Dim f = OpenOrder()
               Dim refused As String = Nothing
               OnDialog(Of AddItem)(Sub(d)
                                        d.InventoryName.SelectedIndex = 1
                                        d.QuantityBox.Text = "x"
                                        Raise(d.QuantityBox, "OnLostFocus", EventArgs.Empty)
                                        refused = d.TotalPriceBox.Text
                                        d.QuantityBox.Text = "2"
                                        Raise(d.QuantityBox, "OnLostFocus", EventArgs.Empty)
                                        d.SaveButton.PerformClick()
                                    End Sub)
               ClickItemMenu("Add Item")
               Assert.Equal("50.00", refused)
               Assert.Equal(3, f.ListView1.Items.Count)
               Assert.Equal("Bolt|steel bolt|50.00|2|100.00", Texts(f.ListView1.Items(2).SubItems))
               ' 300.00 of items, 8.25% tax (24.75), shipping 10 and other 5
               Assert.Equal("339.75", f._AddText_16.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub ItemMenuEditRewritesTheSelectedLine()
        Ui(Sub()
               Dim f = OpenOrder()
               f.ListView1.Items(0).Selected = True
               OnDialog(Of AddItem)(Sub(d)
                                        d.InventoryName.SelectedIndex = 2
                                        d.QuantityBox.Text = "3"
                                        Raise(d.QuantityBox, "OnLostFocus", EventArgs.Empty)
                                        d.SaveButton.PerformClick()
                                        d.CloseButton.PerformClick()
                                    End Sub)
               ClickItemMenu("Edit Item")
               Assert.Equal("Nut|hex nut|2.50|3|7.50", Texts(f.ListView1.Items(0).SubItems))
               Assert.Equal(2, f.ListView1.Items.Count)
           End Sub)
    End Sub

    <Fact>
    Public Sub ItemMenuRemoveTakesTheSelectedLineAway()
        Ui(Sub()
               Dim f = OpenOrder()
               f.ListView1.Items(0).Selected = True
               AnswerDialog(DialogResult.Yes)
               ClickItemMenu("Remove Item")
               Assert.Equal(1, f.ListView1.Items.Count)
               Assert.Equal("Nut", f.ListView1.Items(0).Text)
           End Sub)
    End Sub

    ' ---- ManageWorkOrder and EntryEditForm

    <Fact>
    Public Sub WorkOrderListShowsEveryOrder()
        Ui(Sub()
               StartMain(WorkOrders).ManageCorrectiveButton.RaiseClick()
               Dim f = Child(Of ManageWorkOrder)()
               Assert.Equal("6||Routine B|03/06/2024|04/02/2024", Texts(f.DataGridView1.Rows(0).Cells))
               Assert.Equal("5|12  X|Routine A|03/05/2024|04/01/2024", Texts(f.DataGridView1.Rows(1).Cells))
           End Sub)
    End Sub

    <Fact>
    Public Sub RoutineFilterKeepsItsOrdersUntilCleared()
        Ui(Sub()
               StartMain(WorkOrders).ManageCorrectiveButton.RaiseClick()
               Dim f = Child(Of ManageWorkOrder)()
               f.RoutineFilterCombo.SelectedIndex = 1
               f.Button4.PerformClick()
               Assert.Equal("5", f.DataGridView1.Rows(0).Cells(0).Value)
               Assert.Equal(1, f.DataGridView1.Rows.Count)
               f.Button5.PerformClick()
               Assert.Equal(2, f.DataGridView1.Rows.Count)
           End Sub)
    End Sub

    <Fact>
    Public Sub CalledStatusFiltersByTheDates()
        Ui(Sub()
               StartMain(WorkOrders).ManageCorrectiveButton.RaiseClick()
               Dim f = Child(Of ManageWorkOrder)()
               f.ComboBox1.SelectedIndex = 1
               Assert.True(f.DateCalled.Enabled)
               f.DateCalled.Value = #3/6/2024#
               f.DateTimePicker1.Value = #3/31/2024#
               f.Button4.PerformClick()
               Assert.Equal("6", f.DataGridView1.Rows(0).Cells(0).Value)
               Assert.Equal(1, f.DataGridView1.Rows.Count)
           End Sub)
    End Sub

    <Fact>
    Public Sub WorkOrderOpensInTheEditor()
        Ui(Sub()
               StartMain(WorkOrders).ManageCorrectiveButton.RaiseClick()
               ClickLink(Child(Of ManageWorkOrder)().DataGridView1, 1)
               Dim e = EntryEditForm.GetInstance()
               Assert.True(e.Visible)
               Assert.Equal("5", e.Tag)
               Assert.False(e.WorkOrderNum.Enabled)
           End Sub)
    End Sub

    <Fact>
    Public Sub CreateWorkOrderOpensTheEditorForANewOrder()
        Ui(Sub()
               Dim m = StartMain(WorkOrders)
               m.ManageCorrectiveButton.RaiseClick()
               Child(Of ManageWorkOrder)().Button2.PerformClick()
               Dim e = EntryEditForm.GetInstance()
               Assert.Same(m, e.MdiParent)
               Assert.True(e.Visible)
               Assert.True(e.WorkOrderNum.Enabled)
           End Sub)
    End Sub

    <Fact>
    Public Sub DeleteWorkOrderRemovesItsScopeAndLeavesTheOtherOrder()
        Ui(Sub()
               StartMain(WorkOrders).ManageCorrectiveButton.RaiseClick()
               Dim f = Child(Of ManageWorkOrder)()
               f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells(0)
               AnswerDialog(DialogResult.Yes)
               f.Button3.PerformClick()
               Assert.Equal("6", Sql("SELECT WorkOrderID FROM Workorders"))
               Assert.Equal("6", Sql("SELECT WorkOrderNumID FROM WorkOrderScope"))
               Assert.Equal(1, f.DataGridView1.Rows.Count)
           End Sub)
    End Sub

    <Fact>
    Public Sub AmountsAreCutAtTheirMarkerBeforeSaving()
        Dim marker As String = StringResolver.GetString(-780144194)
        Assert.Equal("12.5" & StringResolver.GetString(-780213084), ConnectionStringCleaner.TruncateAtMarkers("12.5" & marker & "99"))
    End Sub

End Class
