''' <summary>
''' Edits one vendor record with its property, order dates, priority, charges and line items, and
''' builds an HTML order report from the same data. At load it fills paired display and id lists
''' from the active properties and vendors. If Tag holds a positive id, it then reads the stored
''' record and item rows back into the controls. On OK, verify writes the record through stored
''' procedures, deletes the stored items and reinserts every list view row. All reads go through
''' OleDbHelper.ExecuteReader into the shared AppState.PrimaryReader, and each loop closes that
''' reader before the next query. A shared default instance lets other code, and several methods
''' here, reach the form's Tag and ListView1 through GetInstance.
''' </summary>
Friend NotInheritable Class PurchaseOrderForm

    ' Variable to hold the one and only instance of the form.
    Private Shared defInstance As PurchaseOrderForm

    ' Flag used to determine a default instance exists.
    Private Shared defInstanceEnabled As Boolean

    ' Flag used to determine if the form is currently being initialized.
    Private initializingForm As Boolean = False

    ' sales tax on the item total
    Private poVal As Decimal = 0

    ''' <summary>
    ''' An instance becomes the default only when none exists and either GetInstance is constructing
    ''' it or this form is the declaring type of the entry point. Any other instance leaves
    ''' defInstance unchanged.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' Set the instance, if needed.
        If defInstance Is Nothing Then
            If defInstanceEnabled Then
                defInstance = Me
            Else
                ' Any exception from the entry point lookup, for example when EntryPoint is
                ' Nothing, is swallowed and the instance stays unregistered.
                Try
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        defInstance = Me
                    End If
                Catch
                End Try
            End If
        End If

        InitializeComponent()

        ' The form opens as an MDI child of the startup form, and that parent is shown so the
        ' child has a visible container.
        MdiParent = TenantMngr.NET.Startup.DefInst

        TenantMngr.NET.Startup.DefInst.Show()
    End Sub

    ''' <summary>
    ''' defInstanceEnabled is True only while New runs, so the constructor registers exactly this
    ''' new form. A closed and disposed form is replaced by a fresh one, with a fresh Tag, on the
    ''' next call.
    ''' </summary>
    Public Shared Function GetInstance() As PurchaseOrderForm

        If defInstance Is Nothing OrElse defInstance.IsDisposed Then
            defInstanceEnabled = True
            defInstance = New PurchaseOrderForm
            defInstanceEnabled = False
        End If
        Return defInstance
    End Function

    ''' <summary>
    ''' Replaces the default outright; the previous form is neither closed nor disposed here.
    ''' </summary>
    Public Shared Sub SetInstance(ByVal Value As PurchaseOrderForm)
        defInstance = Value
    End Sub

#Region "form"

#Region "INIT"
    ''' <summary>
    ''' Load runs in a fixed order: position, default dates and priority, list filling, then record
    ''' loading. A Tag that parses to 0 or less means a new record. A Tag of Nothing throws at the
    ''' parse, and the catch skips the rest of Load.
    ''' </summary>
    Private Sub PurchaseOrderForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            GetInstance().Left = 0
            GetInstance().Top = 0

            orderDate.Text = Format(Now, "MM/dd/yyyy")
            requireDate.Text = Format(Now, "MM/dd/yyyy")
            promiseDate.Text = Format(Now, "MM/dd/yyyy")
            ' verify saves this index itself as the priority, and initUpdateForm restores it by
            ' index.
            _AddCombo_1.SelectedIndex = 2
            ' InitForm must run before initUpdateForm, because that method finds its selections by
            ' searching the lists InitForm fills.
            InitForm()
            If CInt(GetInstance().Tag.ToString) > 0 Then
                'update mode
                initUpdateForm()
            End If

            ' Setting VendorNameList.SelectedIndex here fires its change handler, and
            ' initializingForm is False at this point. The selected vendor's address is therefore
            ' fetched, and then one item row is added with AmountText as both price and amount and
            ' "Each" as the unit.
            If AppState.Version = 1 Then ' we want add the selected item from adding form
                VendorNameList.SelectedIndex = AccountSetup.GetInstance().VendorNameList.SelectedIndex
                Dim itemLine As New ListViewItem
                itemLine.Text = AccountSetup.GetInstance().VendorIdText.Text
                itemLine.SubItems.Add(AccountSetup.GetInstance().VendorNameText.Text)
                ' CDec throws on non-numeric AmountText, and the catch then ends Load with the row
                ' not added.
                itemLine.SubItems.Add(Format(CDec(AccountSetup.GetInstance().AmountText.Text), "0.00"))
                itemLine.SubItems.Add("Each")
                itemLine.SubItems.Add(Format(CDec(AccountSetup.GetInstance().AmountText.Text), "0.00"))
                Me.ListView1.Items.Add(itemLine)
                itemLine = Nothing
                _AddText_16.Text = Format(CDec(AccountSetup.GetInstance().AmountText.Text), "0.00")

            End If


        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Each display list is kept index for index with an id list, PropertyCombo with
    ''' PropertyIdCombo and VendorNameList with VendorListId. verify and initUpdateForm translate a
    ''' selected index into an id through that pairing.
    ''' </summary>
    Private Sub InitForm()

        Try
            PropertyCombo.Items.Clear()
            PropertyIdCombo.Items.Clear()
            ' A property shows as its place number with the year in brackets, so placeno A4 with
            ' year 2021 displays as "A4 (2021)".
            OleDbHelper.ExecuteReader("select propertyid,placeno,year from data_property where active = '1'")
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read()
                    PropertyCombo.Items.Add(AppState.PrimaryReader("placeno").ToString + " (" + AppState.PrimaryReader("year").ToString + ")")
                    PropertyIdCombo.Items.Add(AppState.PrimaryReader("propertyid").ToString)
                Loop
                AppState.PrimaryReader.Close()
            End If


            ' The placeholder sits at index 0 with id -1, so every vendor's display index matches
            ' its id index. Choosing the placeholder passes -1 to the stored procedures.
            VendorNameList.Items.Add("Select a Vendor")
            VendorListId.Items.Add("-1")

            ' fill the vendor lists
            OleDbHelper.ExecuteReader("select * from data_vendor where active = '1'")

            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read()
                    VendorNameList.Items.Add(AppState.PrimaryReader("vendorName").ToString)
                    VendorListId.Items.Add(AppState.PrimaryReader("vendorId").ToString)
                Loop
                AppState.PrimaryReader.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#End Region

#Region "LOAD UPDATING VENDOR'S INFO"

    ''' <summary>
    ''' Clears the five address boxes, then refills them from fn_SingleVendor using the id paired
    ''' with the selected name. If the call returns several rows, the last row read fills the boxes.
    ''' If it returns none, the boxes stay empty.
    ''' </summary>
    Private Sub VendorNameList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorNameList.SelectedIndexChanged

        Try

            ' initUpdateForm sets this flag while it selects the stored vendor, so the address
            ' saved with the record is not replaced by the vendor's current one.
            If initializingForm Then Exit Sub

            _AddText_1.Text = String.Empty
            _AddText_2.Text = String.Empty
            _AddText_3.Text = String.Empty
            _AddText_4.Text = String.Empty
            _AddText_5.Text = String.Empty
            ' invoke the store procedure fn_SingleVendor
            OleDbHelper.ExecuteReader("fn_SingleVendor " + VendorListId.Items(VendorNameList.SelectedIndex).ToString)
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read()
                    _AddText_1.Text = AppState.PrimaryReader("vendorAdd1").ToString
                    _AddText_2.Text = AppState.PrimaryReader("vendorAdd2").ToString
                    _AddText_3.Text = AppState.PrimaryReader("city").ToString
                    _AddText_4.Text = AppState.PrimaryReader("state").ToString
                    _AddText_5.Text = AppState.PrimaryReader("zip").ToString
                Loop
                AppState.PrimaryReader.Close()
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#End Region

#Region "Function"
    ''' <summary>
    ''' Returns True only after every statement succeeds. Any statement returning -1, or any
    ''' exception, returns False at once, and writes already made stay in place. On a new record it
    ''' first adds the vendor and stores the fetched id in Tag. It then updates the record, deletes
    ''' its items and inserts each list view row.
    ''' </summary>
    Private Function verify() As Boolean

        Try
            Dim strSQL As String
            Dim vendorid As Integer

            ' Only the name box is checked here. The other required selections fail later through
            ' exceptions, which the catch turns into False.
            If Trim(_AddText_8.Text) = String.Empty Then
                MsgBox("Invalid, Vendor name will not be none. Please enter a valid Vendor name.", MsgBoxStyle.Exclamation)
                Return False
            End If

            ' Tag below 1 marks a new record. The vendor must exist before fn_UpdateVendorInfo and
            ' the item inserts, which all key on Tag.
            If CInt(GetInstance().Tag.ToString) < 1 Then
                strSQL = "fn_AddSingleVendor " + SqlText(_AddText_8.Text)
                If OleDbHelper.ExecuteNonQuery(strSQL) = -1 Then
                    Return False
                Else
                    ' The id is looked up by name, so with duplicate names the last row read wins.
                    ' If no row comes back, vendorid stays 0 and Tag becomes "0".
                    OleDbHelper.ExecuteReader("fn_fetchVendorId " + SqlText(_AddText_8.Text))
                    If AppState.PrimaryReader.IsClosed() = False Then
                        Do While AppState.PrimaryReader.Read()
                            vendorid = CInt(AppState.PrimaryReader("vendorId"))
                        Loop
                        AppState.PrimaryReader.Close()
                    End If
                    ' With Tag now positive, a later OK on the same form skips the insert and only
                    ' updates the record.
                    GetInstance().Tag = vendorid.ToString
                End If
            End If

            ' The 21 arguments are positional, so any change must keep this order in step with
            ' fn_UpdateVendorInfo's parameters.
            strSQL = "fn_UpdateVendorInfo"
            strSQL = strSQL + " " + SqlText(_AddText_8.Text)
            strSQL = strSQL + ", " + SqlText(Description.Text)
            strSQL = strSQL + ", " + VendorListId.Items(VendorNameList.SelectedIndex).ToString
            ' With no property selected, SelectedIndex is -1 and Items(-1) throws, so verify
            ' returns False.
            strSQL = strSQL + ", " + PropertyIdCombo.Items(PropertyCombo.SelectedIndex).ToString
            strSQL = strSQL + ", " + SqlText(_AddText_1.Text)
            strSQL = strSQL + ", " + SqlText(_AddText_2.Text)
            strSQL = strSQL + ", " + SqlText(_AddText_3.Text)
            strSQL = strSQL + ", " + SqlText(_AddText_4.Text)
            strSQL = strSQL + ", " + SqlText(_AddText_5.Text)
            strSQL = strSQL + ", " + SqlText(orderDate.Text.ToString)
            strSQL = strSQL + ", " + SqlText(requireDate.Text.ToString)
            strSQL = strSQL + ", " + SqlText(promiseDate.Text.ToString)
            ' Priority is saved as the combo index, not its text.
            strSQL = strSQL + ", " + CStr(_AddCombo_1.SelectedIndex)
            ' The CheckState enum value is sent: 0 unchecked, 1 checked, 2 indeterminate.
            strSQL = strSQL + ", " + CInt(_AddCheck_0.CheckState).ToString
            ' A combo with nothing selected has SelectedItem Nothing, so ToString throws and
            ' verify returns False.
            strSQL = strSQL + ", " + SqlText(FOBCombo.SelectedItem.ToString)
            strSQL = strSQL + ", " + SqlText(ShippedViaCombo.SelectedItem.ToString)
            strSQL = strSQL + ", " + SqlText(TermsCombo.SelectedItem.ToString)
            ' Val reads only the leading numeric part of the text, so "12.50 extra" is sent as
            ' 12.5 and empty text as 0.
            strSQL = strSQL + ", " + CStr(Val(ConnectionStringCleaner.TruncateAtMarkers(ShippingText.Text)))
            strSQL = strSQL + ", " + CStr(Val(ConnectionStringCleaner.TruncateAtMarkers(SalesTaxText.Text)))
            strSQL = strSQL + ", " + CStr(Val(ConnectionStringCleaner.TruncateAtMarkers(OtherText.Text)))
            strSQL = strSQL + ", " + GetInstance().Tag.ToString


            If OleDbHelper.ExecuteNonQuery(strSQL) = -1 Then
                Return False
            End If

            ' Deleting and then reinserting makes the stored items match the list view exactly.
            ' Rows removed from the list are gone from the table after a successful save.
            strSQL = "fn_DeleteItemList " + GetInstance().Tag.ToString

            If OleDbHelper.ExecuteNonQuery(strSQL) = -1 Then
                Return False
            End If

            'insert item information to inventory list table

            For i As Integer = 0 To ListView1.Items.Count - 1

                ' Columns are Tag, vendor name, item id, description, then sub items 2 to 4 passed
                ' through Val. A failed insert stops the loop with the earlier rows already
                ' written.
                strSQL = "insert into data_vendorItem values (" + GetInstance().Tag.ToString + ", " + SqlText(_AddText_8.Text) + ", " + SqlText(ListView1.Items(i).Text) + ", " + SqlText(ListView1.Items(i).SubItems(1).Text) + ", " + Val(ConnectionStringCleaner.TruncateAtMarkers(ListView1.Items(i).SubItems(2).Text).ToString).ToString + ", " + Val(ConnectionStringCleaner.TruncateAtMarkers(ListView1.Items(i).SubItems(3).Text).ToString).ToString + ", " + Val(ConnectionStringCleaner.TruncateAtMarkers(ListView1.Items(i).SubItems(4).Text).ToString).ToString + ")"

                If OleDbHelper.ExecuteNonQuery(strSQL) = -1 Then
                    Return False
                End If

            Next i

            Return True

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            Return False
        End Try
    End Function

    ' quote a text value as a SQL string literal, doubling embedded quotes
    Private Shared Function SqlText(ByVal value As String) As String
        ' Every embedded double quote is doubled inside the literal, so ab"c is returned as
        ' "ab""c".
        If value Is Nothing Then value = String.Empty
        Return """" + value.Replace("""", """""") + """"
    End Function

    ''' <summary>
    ''' Reads the data_vendor row whose vendorId equals Tag into the controls, then reads its
    ''' data_vendorItem rows into the list view. Stored ids and texts are matched to list entries by
    ''' linear search. Finally it sums the item amounts, applies the sales tax percentage and shows
    ''' the total.
    ''' </summary>
    Private Sub initUpdateForm()
        Dim str As String
        Dim ditem As Decimal
        Dim vendorPno As Integer
        Dim i As Integer
        Try

            ' get one vendor info
            OleDbHelper.ExecuteReader("select * from data_vendor where vendorId = " + GetInstance().Tag.ToString)
            If AppState.PrimaryReader.IsClosed() = False Then
                Do While AppState.PrimaryReader.Read()
                    ' The flag is set for each row read and cleared at that row's end, so only
                    ' this row's vendor selection skips the address refetch.
                    initializingForm = True
                    _AddText_8.Text = AppState.PrimaryReader("vendorname").ToString
                    vendorPno = CInt(AppState.PrimaryReader("vendorPno").ToString)

                    ' If no id matches vendorPno, the vendor selection is left unchanged.
                    For i = 0 To VendorNameList.Items.Count - 1
                        If CInt(VendorListId.Items(i).ToString) = vendorPno Then
                            VendorNameList.SelectedIndex = i
                            Exit For
                        End If
                    Next

                    ' fill in the address
                    _AddText_1.Text = AppState.PrimaryReader("vendorAdd1").ToString
                    _AddText_2.Text = AppState.PrimaryReader("vendorAdd2").ToString
                    _AddText_3.Text = AppState.PrimaryReader("city").ToString
                    _AddText_4.Text = AppState.PrimaryReader("state").ToString
                    _AddText_5.Text = AppState.PrimaryReader("zip").ToString

                    Description.Text = AppState.PrimaryReader("Description").ToString

                    ' CDec throws on an empty or non-numeric column, and the catch then clears
                    ' initializingForm so the vendor handler is not left disabled.
                    SalesTaxText.Text = Format(CDec(AppState.PrimaryReader("salesTax").ToString), "0.00")
                    OtherText.Text = Format(CDec(AppState.PrimaryReader("other").ToString), "0.00")
                    ShippingText.Text = Format(CDec(AppState.PrimaryReader("shipping").ToString), "0.00")

                    ' property id selected
                    str = String.Empty
                    str = AppState.PrimaryReader("propertyId").ToString

                    For i = 0 To PropertyIdCombo.Items.Count - 1
                        ' Both sides are compared as integers, so "07" matches "7". An empty
                        ' stored propertyId throws in CInt.
                        If CInt(PropertyIdCombo.Items(i).ToString) = CInt(str) Then
                            PropertyCombo.SelectedIndex = i
                            Exit For
                        End If
                    Next

                    str = String.Empty
                    str = AppState.PrimaryReader("shippedVia").ToString
                    ' Matching needs the exact, case-sensitive text. An unmatched value leaves the
                    ' combo unselected, and verify then fails on its SelectedItem.
                    For i = 0 To ShippedViaCombo.Items.Count - 1
                        If ShippedViaCombo.Items(i).ToString = str Then
                            ShippedViaCombo.SelectedIndex = i
                            Exit For
                        End If
                    Next

                    ' trace the terms
                    str = String.Empty
                    str = AppState.PrimaryReader("Terms").ToString
                    For i = 0 To TermsCombo.Items.Count - 1
                        If TermsCombo.Items(i).ToString = str Then
                            TermsCombo.SelectedIndex = i
                            Exit For
                        End If
                    Next

                    ' trace the fobCoombo
                    str = String.Empty
                    str = AppState.PrimaryReader("fOB").ToString
                    For i = 0 To FOBCombo.Items.Count - 1
                        If FOBCombo.Items(i).ToString = str Then
                            FOBCombo.SelectedIndex = i
                            Exit For
                        End If
                    Next

                    ' An empty stored date keeps today's date set in Load. Other values are
                    ' reparsed with CDate and shown as MM/dd/yyyy.
                    If Len(AppState.PrimaryReader("orderDate").ToString) > 0 Then orderDate.Text = Format(CDate(AppState.PrimaryReader("orderDate").ToString), "MM/dd/yyyy")
                    If Len(AppState.PrimaryReader("requireDate").ToString) > 0 Then requireDate.Text = Format(CDate(AppState.PrimaryReader("requireDate").ToString), "MM/dd/yyyy")
                    If Len(AppState.PrimaryReader("promisedDate").ToString) > 0 Then promiseDate.Text = Format(CDate(AppState.PrimaryReader("promisedDate").ToString), "MM/dd/yyyy")

                    ' The stored priority must be a valid combo index, or assigning it throws.
                    _AddCombo_1.SelectedIndex = CInt(AppState.PrimaryReader("priority").ToString)

                    ' CBool accepts "True"/"False" and numeric strings, where any nonzero number
                    ' counts as checked.
                    If Not CBool(AppState.PrimaryReader("activeFlag").ToString) Then
                        _AddCheck_0.CheckState = CheckState.Unchecked
                    Else
                        _AddCheck_0.CheckState = CheckState.Checked
                    End If
                    initializingForm = False
                Loop

                AppState.PrimaryReader.Close()
            End If

            OleDbHelper.ExecuteReader("select * from data_vendorItem where vendorId = " + GetInstance().Tag.ToString)

            If AppState.PrimaryReader.IsClosed() = False Then
                Do While AppState.PrimaryReader.Read()
                    Dim itemLine As New ListViewItem
                    itemLine.Text = AppState.PrimaryReader("itemId").ToString
                    itemLine.SubItems.Add(AppState.PrimaryReader("Description").ToString)
                    itemLine.SubItems.Add(Format(CDec(AppState.PrimaryReader("price").ToString), "0.00"))
                    itemLine.SubItems.Add(AppState.PrimaryReader("unit").ToString)
                    itemLine.SubItems.Add(Format(CDec(AppState.PrimaryReader("amount").ToString), "0.00"))
                    Me.ListView1.Items.Add(itemLine)
                    ' ditem sums the raw stored amounts, not the formatted text in the row.
                    ditem += CDec(AppState.PrimaryReader("amount").ToString)
                    itemLine = Nothing
                Loop
                AppState.PrimaryReader.Close()
            End If

            ' Tax applies only to the item sum. Items 200.00 at 7.5 give 15.00, and with shipping
            ' 10 and other 5 the total is 230.00. The "#,##0.00" format groups thousands, so
            ' 1234.5 shows as 1,234.50.
            poVal = ditem * (CDec(SalesTaxText.Text) / 100)
            _AddText_16.Text = Format(ditem + CDec(ShippingText.Text) + CDec(OtherText.Text) + poVal, "#,##0.00")
        Catch ex As Exception
            ' Clears the flag that a failure inside a row may have left set.
            initializingForm = False
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Releasing any mouse button over the list opens the shared menu, whether or not a row is
    ''' under the pointer.
    ''' </summary>
    Private Sub ListView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseUp
        Try
            ShowContextMenu()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub


#End Region

#Region "UPDATE LISTVIEW RECORD"
    ' add context menu for the listview

    Public Sub ShowContextMenu()
        Try

            ' The menu comes from the startup form's DotNetBar manager under the key
            ' "mainmultimenu". An entry of another type under that key fails the cast, and the
            ' catch logs it.
            With CType(TenantMngr.NET.Startup.DefInst.GetDotNetBarManager1().ContextMenus("mainmultimenu"), DevComponents.DotNetBar.ButtonItem)
                .Displayed = False  ' will be clearer as soon as the menu is closed.
                ' Menu depends on location it is popped from.
                .PopupMenu(MousePosition)
            End With
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Tag is set before ShowDialog. Here it is -1, a new line, while DeleteSelectedItem passes a row
    ''' index.
    ''' </summary>
    Friend Sub OpenVendorDialog()
        Try
            ' ShowDialog blocks until the AddItem form closes, so Tag must be set before it.
            My.Forms.AddItem.Tag = -1
            My.Forms.AddItem.ShowDialog()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens AddItem with the index of the first selected row; with no selection nothing happens.
    ''' Selection is read through GetInstance, so the default instance's list is used even when
    ''' called on another instance.
    ''' </summary>
    Friend Sub DeleteSelectedItem()
        Dim i As Integer
        Dim itemSelected As Integer
        Try
            itemSelected = -1
            For i = 0 To PurchaseOrderForm.GetInstance().ListView1.Items.Count - 1
                If PurchaseOrderForm.GetInstance().ListView1.Items(i).Selected Then
                    itemSelected = i
                    Exit For
                End If
            Next
            If itemSelected > -1 Then
                My.Forms.AddItem.Tag = itemSelected
                My.Forms.AddItem.ShowDialog()
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' The row is removed only from the list view. The stored items change only when verify later
    ''' reinserts the list.
    ''' </summary>
    Friend Sub RemoveSelectedItem()
        Dim i As Integer
        Dim itemSelected As Integer
        Try
            itemSelected = -1
            For i = 0 To PurchaseOrderForm.GetInstance().ListView1.Items.Count - 1
                If PurchaseOrderForm.GetInstance().ListView1.Items(i).Selected Then
                    itemSelected = i
                    Exit For
                End If
            Next
            ' if found the record and user selected yes record will be removed.
            If itemSelected > -1 Then
                If MsgBox("Are you sure you want to remove the record: " + PurchaseOrderForm.GetInstance().ListView1.Items(itemSelected).Text + "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    ' Exit For left i at the found index, so i and itemSelected name the same row
                    ' here.
                    PurchaseOrderForm.GetInstance().ListView1.Items.RemoveAt(i)
                End If
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub
#End Region

#End Region

    ''' <summary>
    ''' Totals column 4 of every row plus shipping, other and the sales tax percentage of the rows, as
    ''' initUpdateForm does. Rows 40.00 and 60.00 with shipping 10, other 0 and tax 5 show 115.00.
    ''' Empty charge text makes CDec throw.
    ''' </summary>
    Private Sub QTAE_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherText.LostFocus, ShippingText.LostFocus
        Dim amountvalue As Decimal
        Try
            amountvalue = 0

            ' Sub item 4 is the amount column; a non-numeric amount throws and the displayed total
            ' is left unchanged.
            For i As Integer = 0 To ListView1.Items.Count - 1
                amountvalue += CDec(ListView1.Items(i).SubItems(4).Text) ' loop for item total
            Next

            ' Only leaving OtherText or ShippingText runs this handler; editing SalesTaxText alone
            ' does not recompute the total.
            _AddText_16.Text = Format(amountvalue + CDec(ShippingText.Text) + CDec(OtherText.Text) + amountvalue * (CDec(SalesTaxText.Text) / 100), "0.00")
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The form stays open with its values when verify returns False, so the user can correct the
    ''' entries and retry.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            If verify() Then Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Closes without writing, so list view edits and field changes are dropped.
    ''' </summary>
    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' An empty list view shows a message and builds no report.
    ''' </summary>
    Private Sub copyButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            If ListView1.Items.Count > 0 Then
                ' Checking the box changes only the form; it is saved only if OK later runs
                ' verify.
                _AddCheck_0.CheckState = CheckState.Checked ' check box is checked when copy selected
                copyAndExit()
            Else
                MsgBox("No data creates copy and save", MsgBoxStyle.Exclamation, "Vendor")
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Builds one HTML page with the item table, a totals block, a ship-to block for the selected
    ''' property, a bill-to block for each company row and a vendor block. It stores the page in
    ''' AppState.ReportFolder and passes it to ReportBuilder.RenderReportWithCursor. Any exception,
    ''' from parsing, a missing selection or a query, ends it at the catch without rendering.
    ''' </summary>
    Private Sub copyAndExit()
        Dim addressText As String
        Dim itemTotal As Decimal
        Dim mailText, vendorItemList As String
        Try
            mailText = String.Empty
            vendorItemList = String.Empty
            itemTotal = 0
            ' Cell texts from the list view are inserted as they are, while the property, company
            ' and vendor fields below pass through ReportBuilder.NormalizeText.
            mailText = mailText + "<TABLE width='50%' border='1'><caption align='left'>Vendor Item List</caption>"

            For i As Integer = 0 To ListView1.Items.Count - 1
                mailText = mailText + "<TR>"
                mailText = mailText + "<TD><font size='2'>" + ListView1.Items(i).Text + "</font></TD>"
                mailText = mailText + "<TD width='40%'><font size='2'>" + ListView1.Items(i).SubItems(1).Text + "</font></TD>"
                mailText = mailText + "<TD align='right'><font size='2'>" + ListView1.Items(i).SubItems(2).Text + "</font></TD>"
                mailText = mailText + "<TD align='center'><font size='2'>" + ListView1.Items(i).SubItems(3).Text + "</font></TD>"
                mailText = mailText + "<TD width='20%' align='right'><font size='2'>" + ListView1.Items(i).SubItems(4).Text + "</font></TD>"
                mailText = mailText + "</TR>"
                ' Adds the amount in sub item 4 of each row, e.g. 37.50. A non-numeric
                ' sub item 4 throws and ends the report at the catch.
                itemTotal = itemTotal + CDec(ListView1.Items(i).SubItems(4).Text)
            Next
            mailText = mailText + "</TABLE>"
            vendorItemList = String.Empty
            vendorItemList = vendorItemList + "Item Total: " + Format(itemTotal, "0.00") + "<br>"
            ' The tax percentage is applied to itemTotal: 37.50 at 8.00 gives 3.00.
            vendorItemList = vendorItemList + "Sale tax: " + Format(itemTotal * (CDec(SalesTaxText.Text) / 100), "0.00") + "<br/>"
            ' Shipping, other and the order total are copied as the text shown, not recomputed.
            ' The order total is whatever _AddText_16 last displayed.
            vendorItemList = vendorItemList + "Shipping charges: " + ShippingText.Text + "<BR>"
            vendorItemList = vendorItemList + "Other charges: " + OtherText.Text + "<BR/>"
            vendorItemList = vendorItemList + "Order total: " + _AddText_16.Text + "<br />"
            vendorItemList = vendorItemList + "<P>Order No: " + ReportBuilder.NormalizeText(_AddText_8.Text) + "</P>"

            ' With no property selected, Items(-1) throws and no report is produced.
            OleDbHelper.ExecuteReader("select * from data_property where propertyId = " + PropertyIdCombo.Items(PropertyCombo.SelectedIndex).ToString)
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read()
                    vendorItemList = vendorItemList + "<P>Ship To: " + ReportBuilder.NormalizeText(AppState.PrimaryReader("placeno").ToString) + "<br>"
                    vendorItemList = vendorItemList + "Address 1: " + ReportBuilder.NormalizeText(AppState.PrimaryReader("address1").ToString) + "<br>"
                    vendorItemList = vendorItemList + "Address 2: " + ReportBuilder.NormalizeText(AppState.PrimaryReader("address2").ToString) + "<br>"
                    vendorItemList = vendorItemList + "City: " + ReportBuilder.NormalizeText(AppState.PrimaryReader("city").ToString) + ", " + ReportBuilder.NormalizeText(AppState.PrimaryReader("state").ToString) + " " + ReportBuilder.NormalizeText(AppState.PrimaryReader("zip").ToString) + "<br>"
                    addressText = String.Empty
                    ' A blank address line and its separator are left out, so address1 A, an empty
                    ' address2, city C, state S and zip Z give "A; C, S Z".
                    If Trim(AppState.PrimaryReader("address1").ToString) <> String.Empty Then
                        addressText = addressText + ReportBuilder.NormalizeText(AppState.PrimaryReader("address1").ToString) + "; "
                    End If
                    If Trim(AppState.PrimaryReader("address2").ToString) <> String.Empty Then
                        addressText = addressText + ReportBuilder.NormalizeText(AppState.PrimaryReader("address2").ToString) + "; "
                    End If
                    addressText = addressText + ReportBuilder.NormalizeText(AppState.PrimaryReader("city").ToString) + ", " + ReportBuilder.NormalizeText(AppState.PrimaryReader("state").ToString) + " " + ReportBuilder.NormalizeText(AppState.PrimaryReader("zip").ToString)
                    vendorItemList = vendorItemList + "Address: " + addressText + "<br>"
                    vendorItemList = vendorItemList + "Phone: " + ReportBuilder.NormalizeText(AppState.PrimaryReader("phone").ToString) + "<br>"
                    vendorItemList = vendorItemList + "Fax: " + ReportBuilder.NormalizeText(AppState.PrimaryReader("fax").ToString) + "</P>"
                Loop
                AppState.PrimaryReader.Close()
            End If

            OleDbHelper.ExecuteReader("select * from data_company")
            If AppState.PrimaryReader.IsClosed = False Then
                ' Every company row adds its own Bill To block.
                Do While AppState.PrimaryReader.Read()
                    vendorItemList = vendorItemList + "<P>Bill To: " + ReportBuilder.NormalizeText(AppState.PrimaryReader("companyName").ToString) + "<br>"
                    vendorItemList = vendorItemList + "Company Address 1: " + ReportBuilder.NormalizeText(AppState.PrimaryReader("address1").ToString) + "<br>"
                    vendorItemList = vendorItemList + "Company Address 2: " + ReportBuilder.NormalizeText(AppState.PrimaryReader("address2").ToString) + "<br>"
                    vendorItemList = vendorItemList + "Company City: " + ReportBuilder.NormalizeText(AppState.PrimaryReader("city").ToString) + ", " + ReportBuilder.NormalizeText(AppState.PrimaryReader("state").ToString) + " " + ReportBuilder.NormalizeText(AppState.PrimaryReader("zip").ToString) + "<br>"
                    addressText = String.Empty
                    If Trim(AppState.PrimaryReader("address1").ToString) <> String.Empty Then
                        addressText = addressText + ReportBuilder.NormalizeText(AppState.PrimaryReader("address1").ToString) + "; "
                    End If
                    If Trim(AppState.PrimaryReader("address2").ToString) <> String.Empty Then
                        addressText = addressText + ReportBuilder.NormalizeText(AppState.PrimaryReader("address2").ToString) + "; "
                    End If
                    addressText = addressText + ReportBuilder.NormalizeText(AppState.PrimaryReader("city").ToString) + ", " + ReportBuilder.NormalizeText(AppState.PrimaryReader("state").ToString) + " " + ReportBuilder.NormalizeText(AppState.PrimaryReader("zip").ToString)
                    vendorItemList = vendorItemList + "Company Address: " + addressText + "<br>"
                    vendorItemList = vendorItemList + "Company Phone: " + ReportBuilder.NormalizeText(AppState.PrimaryReader("companyPhone").ToString) + "<br>"
                    vendorItemList = vendorItemList + "Company Fax: " + ReportBuilder.NormalizeText(AppState.PrimaryReader("companyFax").ToString) + "</P>"
                Loop
                AppState.PrimaryReader.Close()
            End If

            ' With the placeholder selected, "Select a Vendor" is printed as the vendor name. With
            ' nothing selected, SelectedItem is Nothing and ToString throws.
            vendorItemList = vendorItemList + "<P>Vendor: " + ReportBuilder.NormalizeText(VendorNameList.SelectedItem.ToString) + "<br>"
            addressText = String.Empty
            If _AddText_1.Text.Trim <> String.Empty Then
                addressText = addressText + ReportBuilder.NormalizeText(_AddText_1.Text.Trim) + "; "
            End If
            If _AddText_2.Text.Trim <> String.Empty Then
                addressText = addressText + ReportBuilder.NormalizeText(_AddText_2.Text.Trim) + "; "
            End If
            addressText = addressText + ReportBuilder.NormalizeText(_AddText_3.Text.Trim) + ", " + ReportBuilder.NormalizeText(_AddText_4.Text.Trim) + " " + ReportBuilder.NormalizeText(_AddText_5.Text.Trim)
            vendorItemList = vendorItemList + "Vendor Address: " + addressText + "</P>"

            ' ReportFolder is overwritten on each call and holds the complete page text that is
            ' passed to the renderer.
            AppState.ReportFolder = "<HTML><BODY>"
            AppState.ReportFolder += mailText
            AppState.ReportFolder += vendorItemList
            AppState.ReportFolder += "</BODY></HTML>"
            ReportBuilder.RenderReportWithCursor("VendorAddForm", AppState.ReportFolder, String.Empty, True)

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

End Class
