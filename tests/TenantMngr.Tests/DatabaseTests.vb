''' <summary>OleDbHelper as the program calls it, over the OleDb stand-in, on databases made from Schema.sql.</summary>
Public Class DatabaseTests

    ''' <summary>Opens a new database holding the rows, as the program does.</summary>
    Private Shared Sub Open(ByVal ParamArray rows() As String)
        OleDbHelper.OpenConnections("Data Source=" & NewDatabase(rows))
    End Sub

    Private Shared Function Ids(ByVal query As String) As String
        ' Joins the first column of every row with commas, so ChargeIDs 1 and 2 give "1,2". "t"
        ' only names the view's table. A statement FillDataView refuses gives Nothing, and Cast
        ' then throws, so Ids is only for queries that run.
        Return String.Join(",", OleDbHelper.FillDataView(query, "t").Cast(Of DataRowView).Select(Function(r) r(0).ToString()))
    End Function

    <Fact>
    Public Sub RowWrittenByExecuteNonQueryIsReadBackWithItsTypes()
        Open()
        Assert.Equal(1, OleDbHelper.ExecuteNonQuery("INSERT INTO Charges (ChargeType, chargesTenantID, ChargeDate, Amount) VALUES ('Rent', 42, '03/04/2021 13:02:03', 1250.75)"))
        Assert.True(OleDbHelper.ExecuteReader("SELECT * FROM Charges"))
        Assert.True(AppState.PrimaryReader.Read())
        Assert.Equal(Of Object)("Rent", AppState.PrimaryReader("ChargeType"))
        Assert.Equal(Of Object)(42, AppState.PrimaryReader("chargesTenantID"))
        Assert.Equal(Of Object)(#3/4/2021 1:02:03 PM#, AppState.PrimaryReader("ChargeDate"))
        Assert.Equal(Of Object)(1250.75D, AppState.PrimaryReader("Amount"))
        Assert.Equal(Of Object)(DBNull.Value, AppState.PrimaryReader("FeeID"))
        ' The reader is closed at the end because ExecuteReader keeps it in shared AppState.
        AppState.PrimaryReader.Close()
    End Sub

    <Fact>
    Public Sub PrimaryAndSecondaryReadersAreOpenAtOnce()
        ' Property 1 has no TenantRight rows and property 2 has two, which gives the expected
        ' counts "1:0" and "2:2".
        Open("INSERT INTO Properties (PropertyID) VALUES (1), (2)", "INSERT INTO TENANT (TenantID) VALUES (10), (11)", "INSERT INTO TenantRight (TenantID, PropID) VALUES (10, 2), (11, 2)")
        Dim counts As New List(Of String)
        Assert.True(OleDbHelper.ExecuteReader("select * from PROPERTY"))
        While AppState.PrimaryReader.Read
            ' ManageProperty's tenant count, run while the primary reader stays on its row.
            Assert.True(OleDbHelper.ExecuteSecondaryReader("select count(TENANT.TenantID) as T1 from TENANT,TenantRight where TENANT.TenantID=TenantRight.TenantID and TenantRight.PropID=" & AppState.PrimaryReader("PropID").ToString))
            ' Each pass opens a new secondary reader and reads its single count row before taking
            ' T1.
            AppState.SecondaryReader.Read()
            counts.Add(AppState.PrimaryReader("PropID") & ":" & AppState.SecondaryReader("T1"))
        End While
        ' The primary connection still writes while the secondary one has its reader open.
        Assert.Equal(1, OleDbHelper.ExecuteNonQuery("DELETE FROM TenantRight WHERE TenantID = 10"))
        AppState.PrimaryReader.Close()
        AppState.SecondaryReader.Close()
        ' The counts follow the primary reader's row order, property 1 then property 2.
        Assert.Equal({"1:0", "2:2"}, counts)
    End Sub

    <Fact>
    Public Sub FillDataViewFillsAView()
        Open("INSERT INTO Vendors (CompanyName, CurrentDebt) VALUES ('Acme', 5.5), ('Brick Co', 0)")
        ' The second argument becomes the view's table name. Rows follow the ORDER BY, so Acme is
        ' view(0) and Brick Co is view(1).
        Dim view As DataView = OleDbHelper.FillDataView("SELECT * FROM Vendors ORDER BY CompanyName", "Vendors")
        Assert.Equal("Vendors", view.Table.TableName)
        Assert.Equal(2, view.Count)
        Assert.Equal(Of Object)("Brick Co", view(1)("CompanyName"))
        Assert.Equal(Of Object)(5.5D, view(0)("CurrentDebt"))
    End Sub

    <Fact>
    Public Sub BadStatementsReturnFalseMinusOneOrNothing()
        ' Each entry point reports failure by its own value rather than by throwing: both readers
        ' give False, ExecuteNonQuery gives -1 and FillDataView gives Nothing.
        Open()
        ' RentRoll's T-SQL and PurchaseOrderForm's stored procedures are among them.
        Assert.False(OleDbHelper.ExecuteReader(" DECLARE @dt Date  Set @dt = CAST(Getdate AS DATE)"))
        Assert.False(OleDbHelper.ExecuteSecondaryReader("fn_SingleVendor 1"))
        Assert.Equal(-1, OleDbHelper.ExecuteNonQuery("INSERT INTO NoSuchTable VALUES (1)"))
        Assert.Null(OleDbHelper.FillDataView("SELECT * FROM", "t"))
    End Sub

    <Theory>
    <InlineData("DELETE * FROM Charges WHERE Amount > 15", "DELETE FROM Charges WHERE Amount > 15")>
    <InlineData("SELECT ChargeID FROM Charges WHERE ChargeDate = #3/4/2021#", "SELECT ChargeID FROM Charges WHERE ChargeDate = '2021-03-04'")>
    <InlineData("SELECT ChargeID FROM Charges WHERE ChargeDate BETWEEN '03/01/2021' AND '3/31/2021 11:00:00 PM'", "SELECT ChargeID FROM Charges WHERE ChargeDate BETWEEN '2021-03-01' AND '2021-03-31 23:00:00'")>
    <InlineData("SELECT dbo.Charges.ChargeID FROM dbo.Charges WHERE dbo.Charges.Amount = 10", "SELECT Charges.ChargeID FROM Charges WHERE Charges.Amount = 10")>
    Public Sub AccessFormGivesTheRowsOfItsSqliteEquivalent(ByVal access As String, ByVal plain As String)
        ' Each call opens a new database with the same three charges, so the rows one form deletes
        ' are back when the other form runs.
        Dim outcome = Function(sql As String)
                          Open("INSERT INTO Charges (ChargeID, ChargeDate, Amount) VALUES (1, '2021-03-04', 10), (2, '2021-03-31 22:00:00', 20), (3, '2021-04-01', 30)")
                          ' Only the DELETE pair changes rows, so it reports how many were deleted
                          ' and which ids remain. For example, amounts 10, 20 and 30 with "> 15"
                          ' give "2 deleted, left 1".
                          If Not sql.StartsWith("DELETE") Then Return Ids(sql)
                          Return OleDbHelper.ExecuteNonQuery(sql) & " deleted, left " & Ids("SELECT ChargeID FROM Charges")
                      End Function
        Dim expected As String = outcome(plain)
        ' Both forms could fail and return "" and so compare equal, so the plain form must return
        ' something.
        Assert.NotEqual("", expected)
        Assert.Equal(expected, outcome(access))
    End Sub

End Class
