Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>Properties and units: ManageProperty, EditProperty, ManageUnits, Unit, IncludeInfo, Floorplan, RentRoll, RentChange.</summary>
Public Class PropertyTests

    Private Shared Sub Sql(ByVal db As String, ByVal ParamArray statements As String())
        Using c As New SqliteConnection("Data Source=" & db & ";Journal Mode=WAL")
            c.Open()
            For Each s As String In statements
                Using cmd As New SqliteCommand(s, c)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>Each row of the query as its values joined by "|".</summary>
    Private Shared Function Rows(ByVal db As String, ByVal query As String) As List(Of String)
        Dim found As New List(Of String)
        Using c As New SqliteConnection("Data Source=" & db & ";Journal Mode=WAL")
            c.Open()
            Using r As SqliteDataReader = New SqliteCommand(query, c).ExecuteReader()
                While r.Read()
                    Dim values(r.FieldCount - 1) As Object
                    r.GetValues(values)
                    found.Add(String.Join("|", values.Select(Function(v) Convert.ToString(v))))
                End While
            End Using
        End Using
        Return found
    End Function

    ''' <summary>The main window on the database, with no child window left open by another test.</summary>
    Private Shared Function Main(ByVal db As String) As Startup
        Dim m As Startup = StartMain(db)
        For Each f As Form In m.MdiChildren
            f.Close()
        Next
        Return m
    End Function

    Private Shared Function Child(Of T As Form)(ByVal m As Startup) As T
        Return CType(CObj(Array.Find(m.MdiChildren, Function(f) TypeOf f Is T)), T)
    End Function

    Private Shared Function Cells(ByVal grid As DataGridView, ByVal row As Integer) As String
        Return String.Join("|", grid.Rows(row).Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value)))
    End Function

    ''' <summary>Makes the row current and clicks the content of its first (link) cell.</summary>
    Private Shared Sub ClickLink(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(0)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, New Object() {New DataGridViewCellEventArgs(0, row)})
    End Sub

    Private Shared Function PropertyDb() As String
        Dim db As String = NewDatabase()
        Sql(db, "INSERT INTO PROPERTY (PropID, BuildingName, BuildingType, Address, Type) VALUES (1, 'Oak Court', 'Tower', '1 Oak St', 'Residential'), (7, 'Elm House', 'Duplex', '7 Elm St', 'Commercial')",
            "INSERT INTO TENANT (TenantID) VALUES (1), (2), (3)",
            "INSERT INTO TenantRight (TenantID, PropID) VALUES (1, 1), (2, 1), (3, 7)",
            "INSERT INTO SSCU (GenericDescr, Code) VALUES ('OH', 'St'), ('TX', 'St')",
            "INSERT INTO Properties (PropertyID, PropertyName, Address, City, State, Manager, ManagerPhone, Status) VALUES (7, 'Elm House', '7 Elm St', 'Dayton', 'OH', 'Ann Lee', '555-0101', 'Duplex')")
        Return db
    End Function

    <Fact>
    Public Sub PropertyListShowsEachPropertyWithItsTenantCount()
        Ui(Sub()
               Dim m As Startup = Main(PropertyDb())
               m.ButtonItem5.RaiseClick()
               Dim grid As DataGridView = Child(Of ManageProperty)(m).TenantGrid
               Assert.Equal("Oak Court|Tower|1 Oak St|Residential|2", Cells(grid, 0))
               Assert.Equal("Elm House|Duplex|7 Elm St|Commercial|1", Cells(grid, 1))
               Assert.Equal("7", grid.Rows(1).Tag)
               Child(Of ManageProperty)(m).Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub PropertyRowOpensInTheEditorWhichSavesChanges()
        Ui(Sub()
               Dim db As String = PropertyDb()
               Dim m As Startup = Main(db)
               m.ButtonItem5.RaiseClick()
               ClickLink(Child(Of ManageProperty)(m).TenantGrid, 1)
               Dim editor As EditProperty = Child(Of EditProperty)(m)
               Assert.Equal("7", editor.Tag)
               Assert.Equal("Ann Lee", editor.Manager.Text)
               Assert.Equal("OH", editor.State.Text)
               editor.City.Text = "Akron"
               editor.Save_Button.PerformClick()
               Assert.True(editor.IsDisposed)
               Assert.Equal({"7|Elm House|Akron|Ann Lee"}, Rows(db, "SELECT PropertyID, PropertyName, City, Manager FROM Properties").ToArray())
               Child(Of ManageProperty)(m).Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub NewPropertyGetsItsOwnIdAndEveryField()
        Ui(Sub()
               Dim db As String = PropertyDb()
               Dim m As Startup = Main(db)
               m.ButtonItem5.RaiseClick()
               Child(Of ManageProperty)(m).AddButton.PerformClick()
               Dim editor As EditProperty = Child(Of EditProperty)(m)
               Assert.Equal("", editor.PropertyName.Text)
               editor.PropertyName.Text = "Pine Plaza"
               editor.Address.Text = "9 Pine Ave"
               editor.City.Text = "Toledo"
               editor.Manager.Text = "Bo Ray"
               editor.Save_Button.PerformClick()
               Assert.True(editor.IsDisposed)
               Dim saved As List(Of String) = Rows(db, "SELECT PropertyID, PropertyName, Address, City, Manager FROM Properties ORDER BY PropertyID")
               Assert.Equal(2, saved.Count)
               Assert.Equal("7|Elm House|7 Elm St|Dayton|Ann Lee", saved(0))
               Assert.Matches("^\d+\|Pine Plaza\|9 Pine Ave\|Toledo\|Bo Ray$", saved(1))
               Child(Of ManageProperty)(m).Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub NewPropertyWithTheNameAndAddressOfAnotherIsRefused()
        Ui(Sub()
               Dim db As String = PropertyDb()
               Dim m As Startup = Main(db)
               m.ButtonItem5.RaiseClick()
               Child(Of ManageProperty)(m).AddButton.PerformClick()
               Dim editor As EditProperty = Child(Of EditProperty)(m)
               editor.PropertyName.Text = "Elm House"
               editor.Address.Text = "7 Elm St"
               AnswerDialog(DialogResult.OK)
               editor.Save_Button.PerformClick()
               Assert.False(editor.IsDisposed)
               Assert.Single(Rows(db, "SELECT PropertyID FROM Properties"))
               editor.Close()
               Child(Of ManageProperty)(m).Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub PropertyEditorStampsTheDateAndCancels()
        Ui(Sub()
               Dim m As Startup = Main(PropertyDb())
               m.ButtonItem5.RaiseClick()
               Child(Of ManageProperty)(m).AddButton.PerformClick()
               Dim editor As EditProperty = Child(Of EditProperty)(m)
               editor.Comments.Text = "roof done"
               editor.TabControl1.SelectedTab = editor.TabPage2
               editor.Button1.PerformClick()
               Assert.Equal(Format(Now, "MMM-dd-yyyy") & " - roof done", editor.Comments.Text)
               AnswerDialog(DialogResult.Yes)
               editor.Close_Button.PerformClick()
               Assert.True(editor.IsDisposed)
               Child(Of ManageProperty)(m).Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAPropertyRemovesOnlyItsRow()
        Ui(Sub()
               Dim db As String = PropertyDb()
               Dim m As Startup = Main(db)
               m.ButtonItem5.RaiseClick()
               Dim list As ManageProperty = Child(Of ManageProperty)(m)
               list.TenantGrid.CurrentCell = list.TenantGrid.Rows(0).Cells(0)
               AnswerDialog(DialogResult.Yes)
               list.DeleteButton.PerformClick()
               Assert.Equal({"7"}, Rows(db, "SELECT PropID FROM PROPERTY").ToArray())
               Assert.Equal(1, list.TenantGrid.Rows.Count)
               Assert.Equal("Elm House", list.TenantGrid.Rows(0).Cells(0).Value)
               list.Close()
           End Sub)
    End Sub

    Private Shared Function UnitDb() As String
        Dim db As String = NewDatabase()
        Sql(db, "INSERT INTO Properties (PropertyNumber, PropertyStreetName, UnitCode, DateIn, DamageFound, UnitCodeNumber) VALUES ('12', 'Oak Road', 'A1', '2024-03-05', 'None', 1), ('12', 'Oak Road', 'A2', NULL, 'Window', 2), ('3', 'Elm Lane', 'B1', NULL, 'None', 3)",
            "INSERT INTO Units (PropertyNumber, unitcodenumber) VALUES ('12', 1), ('12', 2)",
            "INSERT INTO Visits (unitcodenumber, PropertyNumber, VisitID) VALUES (1, '12', 10), (2, '12', 20)",
            "INSERT INTO HistoryMonitoring (VisitID, HistoryID, unitcodenumber) VALUES (10, 100, 1), (20, 200, 2)",
            "INSERT INTO DamagePictures (HistoryID, unitcodenumber) VALUES (100, 1), (200, 2)")
        Return db
    End Function

    <Fact>
    Public Sub UnitListNamesEachPropertyOnceAboveItsUnits()
        Ui(Sub()
               Dim m As Startup = Main(UnitDb())
               m.ButtonItem6.RaiseClick()
               Dim grid As DataGridView = Child(Of ManageUnits)(m).UnitGrid
               Assert.Equal(3, grid.Rows.Count)
               Assert.Equal("3 Elm Lane|B1|-||None", Cells(grid, 0))
               Assert.Equal("12 Oak Road|A1|05/03/2024||None", Cells(grid, 1))
               Assert.Equal("|A2|-||Window", Cells(grid, 2))
               Assert.Equal(2L, CLng(grid.Rows(2).Tag))
               Child(Of ManageUnits)(m).Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub UnitRowOpensThatUnit()
        Ui(Sub()
               Dim m As Startup = Main(UnitDb())
               m.ButtonItem6.RaiseClick()
               ClickLink(Child(Of ManageUnits)(m).UnitGrid, 2)
               Dim shown As Unit = Child(Of Unit)(m)
               Assert.Same(Unit.DefInstance, shown)
               Assert.Equal(2L, CLng(shown.Tag))
               shown.Close()
               Child(Of ManageUnits)(m).Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub NewUnitOpensAnEmptyUnitUnlessThePageSizeRefuses()
        Ui(Sub()
               Dim m As Startup = Main(UnitDb())
               m.ButtonItem6.RaiseClick()
               Dim before As Integer = AppState.PageSize
               AppState.PageSize = 50
               AnswerDialog(DialogResult.OK)
               Child(Of ManageUnits)(m).addButton.PerformClick()
               Assert.Null(Child(Of Unit)(m))
               AppState.PageSize = 0
               Child(Of ManageUnits)(m).addButton.PerformClick()
               AppState.PageSize = before
               Assert.Equal(0, CInt(Child(Of Unit)(m).Tag))
               Assert.Equal("", Child(Of Unit)(m).UnitNumber.Text)
               Child(Of Unit)(m).Close()
               Child(Of ManageUnits)(m).Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAUnitRemovesItsVisitsHistoryAndPicturesOnly()
        Ui(Sub()
               Dim db As String = UnitDb()
               Dim m As Startup = Main(db)
               m.ButtonItem6.RaiseClick()
               Dim list As ManageUnits = Child(Of ManageUnits)(m)
               list.UnitGrid.CurrentCell = list.UnitGrid.Rows(1).Cells(1)
               AnswerDialog(DialogResult.Yes)
               list.deleteButton.PerformClick()
               For Each table As String In {"Units", "Visits", "HistoryMonitoring", "DamagePictures"}
                   Assert.Equal({"2"}, Rows(db, "SELECT unitcodenumber FROM " & table).ToArray())
               Next
               list.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub UnitCancelClosesTheUnit()
        Ui(Sub()
               Dim m As Startup = Main(UnitDb())
               AppState.PageSize = 0
               m.ButtonItem6.RaiseClick()
               Child(Of ManageUnits)(m).addButton.PerformClick()
               Dim shown As Unit = Child(Of Unit)(m)
               AnswerDialog(DialogResult.Yes)
               shown.Close_Button.PerformClick()
               Assert.True(shown.IsDisposed)
               Child(Of ManageUnits)(m).Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub IncludeInfoWritesItemDetailsIntoTheSelectedBillCode()
        Ui(Sub()
               Dim m As Startup = Main(UnitDb())
               AppState.PageSize = 0
               m.ButtonItem6.RaiseClick()
               Child(Of ManageUnits)(m).addButton.PerformClick()
               Dim shown As Unit = Child(Of Unit)(m)
               For Each code As String In {"Water", "Heat"}
                   shown.GetListView2().Items.Add(New ListViewItem({code, "", "", "", "", "", "", ""}))
               Next
               shown.GetListView2().Items(1).Selected = True
               Dim info As IncludeInfo = IncludeInfo.DefInstance
               info.SerialNumber.Text = "SN-4"
               info.ModelNumber.Text = "MX"
               info.Color.Text = "Red"
               Dim timer As New Timer With {.Interval = 100}
               AddHandler timer.Tick, Sub()
                                          If info.Modal Then
                                              timer.Stop()
                                              info.Save_Button.PerformClick()
                                          End If
                                      End Sub
               timer.Start()
               GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(shown.GetListView2(), New Object() {EventArgs.Empty})
               Dim heat As ListViewItem = shown.GetListView2().Items(1)
               Assert.Equal({"SN-4", "MX", "Red"}, {heat.SubItems(4).Text, heat.SubItems(5).Text, heat.SubItems(7).Text})
               Assert.Equal("", shown.GetListView2().Items(0).SubItems(4).Text)
               shown.Close()
               Child(Of ManageUnits)(m).Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub FloorplanMenuEditThenCancelClearsTheEditor()
        Ui(Sub()
               Dim m As Startup = Main(NewDatabase())
               m.TrigintaFourButton.RaiseClick()
               Dim plan As Floorplan = Child(Of Floorplan)(m)
               Assert.False(plan.SaveButton.Visible)
               Dim edit As New DevComponents.DotNetBar.ButtonItem With {.Name = StringResolver.GetString(-780216297)}
               m.DotNetBarManager1.ContextMenus.Add(edit)
               edit.RaiseClick()
               m.DotNetBarManager1.ContextMenus.Remove(edit)
               Assert.True(plan.SaveButton.Visible)
               plan.FloorplanName.Text = "Studio"
               AnswerDialog(DialogResult.Yes)
               plan.CloseButton.PerformClick()
               Assert.False(plan.SaveButton.Visible)
               Assert.Equal("", plan.FloorplanName.Text)
               plan.CloseButton.PerformClick()
               Assert.True(plan.IsDisposed)
           End Sub)
    End Sub

    <Fact>
    Public Sub RentRollRowOpensItsUnit()
        Ui(Sub()
               Dim m As Startup = Main(NewDatabase())
               m.RentRollButton.RaiseClick()
               Dim roll As RentRoll = Child(Of RentRoll)(m)
               Assert.Equal(0, roll.RecordGrid.Rows.Count)
               roll.RecordGrid.Rows(roll.RecordGrid.Rows.Add()).Tag = "5"
               ClickLink(roll.RecordGrid, 0)
               Assert.Equal("5", Child(Of Unit)(m).Tag)
               Child(Of Unit)(m).Close()
               roll.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub RentChangeSwitchesBetweenAmountAndPercent()
        Ui(Sub()
               Dim m As Startup = Main(NewDatabase())
               m.TrigintaOneButton.RaiseClick()
               Dim change As RentChange = Child(Of RentChange)(m)
               change.PercentRadio.Checked = True
               Assert.True(change.Percent.Visible)
               Assert.False(change.RentAmt.Visible)
               change.Command2.PerformClick()
               Assert.True(change.IsDisposed)
           End Sub)
    End Sub

End Class
