''' <summary>Properties and units: ManageProperty, EditProperty, ManageUnits, Unit, IncludeInfo, Floorplan, RentRoll, RentChange.</summary>
Public Class PropertyTests

    ' Two properties and a unit row (ManageUnits'), which the property list leaves out.
    Private Shared ReadOnly PropertyRows As String() = {"INSERT INTO TENANT (TenantID) VALUES (1), (2), (3)",
            "INSERT INTO TenantRight (TenantID, PropID) VALUES (1, 1), (2, 1), (3, 7)",
            "INSERT INTO SSCU (GenericDescr, Code) VALUES ('OH', 'St'), ('TX', 'St')",
            "INSERT INTO Properties (PropertyID, PropertyName, Address, City, State, Manager, ManagerPhone, Status, ZipCode) VALUES (1, 'Oak Court', '1 Oak St', 'Akron', 'OH', 'Bo Ray', '555-0100', 'Residential', ''), (7, 'Elm House', '7 Elm St', 'Dayton', 'OH', 'Ann Lee', '555-0101', 'Commercial', '45402-1234')",
            "INSERT INTO Properties (PropertyID, PropertyNumber, UnitCode, UnitCodeNumber) VALUES (9, '12', 'A1', 1)"}

    <Fact>
    Public Sub PropertyListShowsEachPropertyWithItsTenantCount()
        Ui(Sub()
               StartMain(PropertyRows).ButtonItem5.RaiseClick()
               Dim grid As DataGridView = Child(Of ManageProperty)().TenantGrid
               ' Three Properties rows are seeded, but the grid is expected to hold two, because
               ' row 9 is not listed.
               Assert.Equal(2, grid.Rows.Count)
               ' The last cell counts TenantRight rows per PropID. Tenants 1 and 2 point at
               ' property 1, so Oak Court shows 2. Tenant 3 points at property 7, so Elm House
               ' shows 1. The second cell stays empty for both.
               Assert.Equal("Oak Court||1 Oak St|Residential|2", Texts(grid.Rows(0).Cells))
               Assert.Equal("Elm House||7 Elm St|Commercial|1", Texts(grid.Rows(1).Cells))
               ' Each row's Tag holds its PropertyID as a string, and that is the value the link
               ' click passes on to the editor.
               Assert.Equal("7", grid.Rows(1).Tag)
           End Sub)
    End Sub

    <Fact>
    Public Sub PropertyRowOpensInTheEditorWhichSavesChanges()
        Ui(Sub()
               StartMain(PropertyRows).ButtonItem5.RaiseClick()
               ' Clicking the link in row 1 opens EditProperty for Elm House, carrying that row's
               ' Tag.
               ClickLink(Child(Of ManageProperty)().TenantGrid, 1)
               Dim editor As EditProperty = Child(Of EditProperty)()
               Assert.Equal("7", editor.Tag)
               Assert.Equal("Ann Lee", editor.Manager.Text)
               Assert.Equal("OH", editor.State.Text)
               editor.City.Text = "Akron"
               editor.Address.Text = "9 Elm St"
               ' Tabbing through the ZIP box keeps its ZIP+4.
               Raise(editor.ZipCode, "OnEnter", EventArgs.Empty)
               Raise(editor.ZipCode, "OnLeave", EventArgs.Empty)
               ' Saving is expected to dispose the editor and to write the changed boxes back to
               ' the row with the same id.
               editor.Save_Button.PerformClick()
               Assert.True(editor.IsDisposed)
               ' City now reads Akron, while the name and manager are unchanged. The ZIP+4 value
               ' '45402-1234' survives the enter and leave events on its box.
               Assert.Equal("7|Elm House|Akron|Ann Lee|45402-1234", Sql("SELECT PropertyID, PropertyName, City, Manager, ZipCode FROM Properties WHERE PropertyID = 7"))
               ' The list is refreshed in place. Row 1 shows the new address, and the tenant count
               ' is still 1.
               Assert.Equal("Elm House||9 Elm St|Commercial|1", Texts(Child(Of ManageProperty)().TenantGrid.Rows(1).Cells))
           End Sub)
    End Sub

    <Fact>
    Public Sub NewPropertyGetsItsOwnIdAndEveryField()
        Ui(Sub()
               StartMain(PropertyRows).ButtonItem5.RaiseClick()
               ' The Add button opens the same editor with empty boxes, as the next assertion
               ' checks.
               Child(Of ManageProperty)().AddButton.PerformClick()
               Dim editor As EditProperty = Child(Of EditProperty)()
               Assert.Equal("", editor.PropertyName.Text)
               editor.PropertyName.Text = "Pine Plaza"
               editor.Address.Text = "9 Pine Ave"
               editor.City.Text = "Toledo"
               editor.Manager.Text = "Bo Ray"
               editor.Type.Text = "Duplex"
               editor.Save_Button.PerformClick()
               Assert.True(editor.IsDisposed)
               ' The new property is expected to get id 10. That is one above the highest seeded
               ' PropertyID, 9, which belongs to the unit-only row. It is not one above the count
               ' of listed properties.
               Assert.Equal("10|Pine Plaza|9 Pine Ave|Toledo|Bo Ray", Sql("SELECT PropertyID, PropertyName, Address, City, Manager FROM Properties WHERE PropertyID > 9"))
               Dim grid As DataGridView = Child(Of ManageProperty)().TenantGrid
               ' The new property is appended as row 2. Its Type text "Duplex" fills the fourth
               ' cell, and its count is 0 because no TenantRight row points at id 10.
               Assert.Equal("Pine Plaza||9 Pine Ave|Duplex|0", Texts(grid.Rows(2).Cells))
               ' As with the seeded rows, the Tag carries the id as a string.
               Assert.Equal("10", grid.Rows(2).Tag)
           End Sub)
    End Sub

    <Fact>
    Public Sub NewPropertyWithTheNameAndAddressOfAnotherIsRefused()
        Ui(Sub()
               StartMain(PropertyRows).ButtonItem5.RaiseClick()
               Child(Of ManageProperty)().AddButton.PerformClick()
               Dim editor As EditProperty = Child(Of EditProperty)()
               editor.PropertyName.Text = "Elm House"
               editor.Address.Text = "7 Elm St"
               ' An OK answer is queued for the message box that the refused save raises. Without
               ' it, the modal box would block the test.
               AnswerDialog(DialogResult.OK)
               editor.Save_Button.PerformClick()
               ' The editor stays open after the refusal, so the user can change the name or the
               ' address.
               Assert.False(editor.IsDisposed)
               ' No row was inserted: the ids are still the three seeded ones.
               Assert.Equal("1,7,9", Sql("SELECT PropertyID FROM Properties"))
           End Sub)
    End Sub

    <Fact>
    Public Sub PropertyEditorStampsTheDateAndCancels()
        Ui(Sub()
               StartMain(PropertyRows).ButtonItem5.RaiseClick()
               Child(Of ManageProperty)().AddButton.PerformClick()
               Dim editor As EditProperty = Child(Of EditProperty)()
               editor.Comments.Text = "roof done"
               editor.TabControl1.SelectedTab = editor.TabPage2
               ' Button1 puts a date stamp in front of the existing comment text.
               editor.Button1.PerformClick()
               ' The stamp is the current date in "MMM-dd-yyyy" form, followed by " - ". Text
               ' typed before the click ends up after the stamp.
               Assert.Equal(Format(Now, "MMM-dd-yyyy") & " - roof done", editor.Comments.Text)
               ' Closing with unsaved text asks for confirmation. The queued Yes lets the editor
               ' close.
               AnswerDialog(DialogResult.Yes)
               editor.Close_Button.PerformClick()
               Assert.True(editor.IsDisposed)
           End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAPropertyRemovesOnlyItsRow()
        Ui(Sub()
               StartMain(PropertyRows).ButtonItem5.RaiseClick()
               Dim list As ManageProperty = Child(Of ManageProperty)()
               ' The delete acts on the grid's current cell, so row 0 (Oak Court, id 1) is made
               ' current first.
               list.TenantGrid.CurrentCell = list.TenantGrid.Rows(0).Cells(0)
               ' The Yes answer goes to the delete confirmation. Without it, nothing would be
               ' removed.
               AnswerDialog(DialogResult.Yes)
               list.DeleteButton.PerformClick()
               ' Only id 1 is gone. Property 7 and the unit-only row 9 remain.
               Assert.Equal("7,9", Sql("SELECT PropertyID FROM Properties"))
               ' The refreshed grid lists only Elm House, because row 9 is not a listed property.
               Assert.Equal(1, list.TenantGrid.Rows.Count)
               Assert.Equal("Elm House", list.TenantGrid.Rows(0).Cells(0).Value)
           End Sub)
    End Sub

    ''' <summary>
    ''' Three units are seeded in Properties: A1 and A2 under '12' 'Oak Road', and B1 under '3' 'Elm
    ''' Lane'. Units 1 and 2 each have a chain of child rows. Visits link to unitcodenumber,
    ''' HistoryMonitoring links to the VisitID, and DamagePictures links to the HistoryID. This lets
    ''' a unit delete be checked table by table.
    ''' </summary>
    Private Shared ReadOnly UnitRows As String() = {"INSERT INTO Properties (PropertyNumber, PropertyStreetName, UnitCode, DateIn, DamageFound, UnitCodeNumber) VALUES ('12', 'Oak Road', 'A1', '2024-03-05', 'None', 1), ('12', 'Oak Road', 'A2', NULL, 'Window', 2), ('3', 'Elm Lane', 'B1', NULL, 'None', 3)",
            "INSERT INTO Units (PropertyNumber, unitcodenumber) VALUES ('12', 1), ('12', 2)",
            "INSERT INTO Visits (unitcodenumber, PropertyNumber, VisitID) VALUES (1, '12', 10), (2, '12', 20)",
            "INSERT INTO HistoryMonitoring (VisitID, HistoryID, unitcodenumber) VALUES (10, 100, 1), (20, 200, 2)",
            "INSERT INTO DamagePictures (HistoryID, unitcodenumber) VALUES (100, 1), (200, 2)"}

    <Fact>
    Public Sub UnitListNamesEachPropertyOnceAboveItsUnits()
        Ui(Sub()
               StartMain(UnitRows).ButtonItem6.RaiseClick()
               Dim grid As DataGridView = Child(Of ManageUnits)().UnitGrid
               ' Each unit gets its own row.
               Assert.Equal(3, grid.Rows.Count)
               ' The Elm Lane unit is expected first, ahead of both Oak Road units. A null DateIn
               ' is shown as "-".
               Assert.Equal("3 Elm Lane|B1|-||None", Texts(grid.Rows(0).Cells))
               ' DateIn '2024-03-05' is shown day first as "05/03/2024". The fourth cell is empty.
               Assert.Equal("12 Oak Road|A1|05/03/2024||None", Texts(grid.Rows(1).Cells))
               ' A second unit of the same property leaves the property cell blank, so each
               ' property is named only once, on its first unit.
               Assert.Equal("|A2|-||Window", Texts(grid.Rows(2).Cells))
               ' The Tag holds the UnitCodeNumber as a number, so it is compared after CLng rather
               ' than as text.
               Assert.Equal(2L, CLng(grid.Rows(2).Tag))
           End Sub)
    End Sub

    <Fact>
    Public Sub UnitRowOpensThatUnit()
        Ui(Sub()
               StartMain(UnitRows).ButtonItem6.RaiseClick()
               ' Row 2 is unit A2, whose Tag is 2.
               ClickLink(Child(Of ManageUnits)().UnitGrid, 2)
               Dim shown As Unit = Child(Of Unit)()
               ' The unit opens on the shared DefInstance, not on a fresh form.
               Assert.Same(Unit.DefInstance, shown)
               Assert.Equal(2L, CLng(shown.Tag))
           End Sub)
    End Sub

    <Fact>
    Public Sub NewUnitOpensAnEmptyUnitUnlessThePageSizeRefuses()
        Ui(Sub()
               StartMain(UnitRows).ButtonItem6.RaiseClick()
               Dim before As Integer = AppState.PageSize
               ' With PageSize at 50, Add shows a message, answered OK here, and opens no Unit.
               AppState.PageSize = 50
               AnswerDialog(DialogResult.OK)
               Child(Of ManageUnits)().addButton.PerformClick()
               Assert.Null(Child(Of Unit)())
               ' With PageSize at 0, the same button opens the Unit.
               AppState.PageSize = 0
               Child(Of ManageUnits)().addButton.PerformClick()
               ' The shared PageSize is put back before the asserts, so a failing assert cannot
               ' leave it changed for later tests.
               AppState.PageSize = before
               ' A new unit has Tag 0 and an empty unit number.
               Assert.Equal(0, CInt(Child(Of Unit)().Tag))
               Assert.Equal("", Child(Of Unit)().UnitNumber.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAUnitRemovesItsVisitsHistoryAndPicturesOnly()
        Ui(Sub()
               StartMain(UnitRows).ButtonItem6.RaiseClick()
               Dim list As ManageUnits = Child(Of ManageUnits)()
               ' Row 1 is unit A1, whose unitcodenumber is 1. Deletion works on the current cell's
               ' row.
               list.UnitGrid.CurrentCell = list.UnitGrid.Rows(1).Cells(1)
               AnswerDialog(DialogResult.Yes)
               list.deleteButton.PerformClick()
               ' All four child tables must keep only unit 2's rows. This includes the
               ' HistoryMonitoring and DamagePictures rows, which reach unit 1 through visit 10
               ' and history 100.
               For Each table As String In {"Units", "Visits", "HistoryMonitoring", "DamagePictures"}
                   Assert.Equal("2", Sql("SELECT unitcodenumber FROM " & table))
               Next
           End Sub)
    End Sub

    <Fact>
    Public Sub UnitCancelClosesTheUnit()
        Ui(Sub()
               Dim m As Startup = StartMain(UnitRows)
               ' PageSize 0 lets Add open a Unit, as shown in the test above.
               AppState.PageSize = 0
               m.ButtonItem6.RaiseClick()
               Child(Of ManageUnits)().addButton.PerformClick()
               Dim shown As Unit = Child(Of Unit)()
               ' Closing the unit asks for confirmation, and Yes disposes it.
               AnswerDialog(DialogResult.Yes)
               shown.Close_Button.PerformClick()
               Assert.True(shown.IsDisposed)
           End Sub)
    End Sub

    <Fact>
    Public Sub IncludeInfoWritesItemDetailsIntoTheSelectedBillCode()
        Ui(Sub()
               Dim m As Startup = StartMain(UnitRows)
               AppState.PageSize = 0
               m.ButtonItem6.RaiseClick()
               Child(Of ManageUnits)().addButton.PerformClick()
               Dim shown As Unit = Child(Of Unit)()
               For Each code As String In {"Water", "Heat"}
                   ' Each bill code is a ListView2 row with eight columns, empty past the code.
                   shown.GetListView2().Items.Add(New ListViewItem({code, "", "", "", "", "", "", ""}))
               Next
               ' The Heat row, at index 1, is selected, because the double-click acts on the
               ' selected item.
               shown.GetListView2().Items(1).Selected = True
               ' The handler is registered before the double-click, because IncludeInfo opens
               ' modally during that event and must be filled and saved from inside it.
               OnDialog(Of IncludeInfo)(Sub(d)
                                            d.SerialNumber.Text = "SN-4"
                                            d.ModelNumber.Text = "MX"
                                            d.Color.Text = "Red"
                                            d.Save_Button.PerformClick()
                                        End Sub)
               Raise(shown.GetListView2(), "OnDoubleClick", EventArgs.Empty)
               Dim heat As ListViewItem = shown.GetListView2().Items(1)
               ' The serial, model and colour land in sub-items 4, 5 and 7 of the selected row.
               Assert.Equal({"SN-4", "MX", "Red"}, {heat.SubItems(4).Text, heat.SubItems(5).Text, heat.SubItems(7).Text})
               ' The unselected Water row keeps its empty details.
               Assert.Equal("", shown.GetListView2().Items(0).SubItems(4).Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub FloorplanMenuEditThenCancelClearsTheEditor()
        Ui(Sub()
               Dim m As Startup = StartMain()
               m.TrigintaFourButton.RaiseClick()
               Dim plan As Floorplan = Child(Of Floorplan)()
               ' The Save button stays hidden until editing starts.
               Assert.False(plan.SaveButton.Visible)
               ' The context-menu item is looked up through StringResolver. Clicking it turns
               ' editing on, which shows Save.
               m.DotNetBarManager1.ContextMenus(StringResolver.GetString(-780250539)).SubItems(StringResolver.GetString(-780216297)).RaiseClick()
               Assert.True(plan.SaveButton.Visible)
               plan.FloorplanName.Text = "Studio"
               ' While editing, the first Close asks for confirmation. Yes leaves edit mode and
               ' clears the name, but the form stays open.
               AnswerDialog(DialogResult.Yes)
               plan.CloseButton.PerformClick()
               Assert.False(plan.SaveButton.Visible)
               Assert.Equal("", plan.FloorplanName.Text)
               ' Once out of edit mode, Close disposes the form.
               plan.CloseButton.PerformClick()
               Assert.True(plan.IsDisposed)
           End Sub)
    End Sub

    <Fact>
    Public Sub RentRollRowOpensItsUnit()
        Ui(Sub()
               StartMain().RentRollButton.RaiseClick()
               Dim roll As RentRoll = Child(Of RentRoll)()
               ' The empty database gives an empty roll, so a row is added by hand with Tag "5".
               Assert.Equal(0, roll.RecordGrid.Rows.Count)
               roll.RecordGrid.Rows(roll.RecordGrid.Rows.Add()).Tag = "5"
               ClickLink(roll.RecordGrid, 0)
               ' The link click passes the row's Tag, as the same string, to the Unit it opens.
               Assert.Equal("5", Child(Of Unit)().Tag)
           End Sub)
    End Sub

    <Fact>
    Public Sub RentChangeSwitchesBetweenAmountAndPercent()
        Ui(Sub()
               StartMain().TrigintaOneButton.RaiseClick()
               Dim change As RentChange = Child(Of RentChange)()
               ' Choosing percent shows the Percent box and hides RentAmt.
               change.PercentRadio.Checked = True
               Assert.True(change.Percent.Visible)
               Assert.False(change.RentAmt.Visible)
               ' Command2 closes and disposes the form.
               change.Command2.PerformClick()
               Assert.True(change.IsDisposed)
           End Sub)
    End Sub

End Class
