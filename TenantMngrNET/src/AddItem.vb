''' <summary>
''' A dialog that adds or edits one line of the purchase order shown in PurchaseOrderForm's
''' ListView1. On load it fills two combo boxes, item names and inventory ids, from the Inventory
''' table in the same loop, each with a placeholder at index 0, so the same index points at the same
''' item in both. Choosing a name looks up that item's description and price by its id, and leaving
''' the quantity or price box recomputes the line total. Saving writes back to the ListView row
''' given by Tag, or appends a new row and recomputes the order total.
''' </summary>
Public Class AddItem

    Private Sub AddItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            QuantityBox.Text = "1"
            TotalPriceBox.Text = "0.00"
            UnitPriceBox.Text = "0.00"
            DescriptionBox.Text = String.Empty
            InventoryName.Items.Clear()
            InventoryId.Items.Clear()
            InventoryName.Items.Add("--Select Item Name--")
            InventoryId.Items.Add("--Select Item Id--")
            ' Results arrive through the shared AppState.PrimaryReader, which is closed after the
            ' loop; InventoryName_SelectedIndexChanged reads through the same reader.
            OleDbHelper.ExecuteReader("Select * from Inventory Order By Toss")
            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read
                    InventoryName.Items.Add(AppState.PrimaryReader("ItemName").ToString)
                    InventoryId.Items.Add(AppState.PrimaryReader("InventoryId").ToString)
                Loop
                AppState.PrimaryReader.Close()
            End If
            ' Setting the index raises InventoryName_SelectedIndexChanged, and so does the match
            ' found below; the row values are copied in after that, so in edit mode they replace
            ' the inventory description and price.
            InventoryName.SelectedIndex = 0

            ' Tag is read as a row index into ListView1. Zero or more edits that row; a negative
            ' value adds a new line.
            If CInt(Me.Tag) > -1 Then
                ' The name is matched by its text; if no entry matches, the selection stays on the
                ' placeholder.
                For ij1 As Integer = 0 To InventoryName.Items.Count - 1
                    If InventoryName.Items.Item(ij1).ToString = _
                        PurchaseOrderForm.GetInstance.ListView1.Items(Me.Tag).Text.ToString Then
                        InventoryName.SelectedIndex = ij1
                        Exit For
                    End If
                Next
                ' Subitems 1 to 4 hold description, unit price, quantity and total, the same
                ' column order SaveButton_Click writes.
                DescriptionBox.Text = PurchaseOrderForm.GetInstance.ListView1.Items(Me.Tag).SubItems(1).Text.ToString
                UnitPriceBox.Text = PurchaseOrderForm.GetInstance.ListView1.Items(Me.Tag).SubItems(2).Text.ToString
                QuantityBox.Text = PurchaseOrderForm.GetInstance.ListView1.Items(Me.Tag).SubItems(3).Text.ToString
                TotalPriceBox.Text = PurchaseOrderForm.GetInstance.ListView1.Items(Me.Tag).SubItems(4).Text.ToString
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    Private Sub InventoryName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryName.SelectedIndexChanged
        Try

            ' The id is taken at the selected name's index, which only lines up because both lists
            ' were filled together in the load loop.
            OleDbHelper.ExecuteReader("Select * from Inventory where InventoryId = " & _
                InventoryId.Items.Item(InventoryName.SelectedIndex).ToString)
            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read
                    DescriptionBox.Text = AppState.PrimaryReader("Description").ToString
                    UnitPriceBox.Text = Format(CDec(AppState.PrimaryReader("Price").ToString), "0.00")
                Loop
                AppState.PrimaryReader.Close()
            End If
            QuantityBox.Text = "1"
            ' Quantity resets to 1, so the total equals the price, e.g. 12.5 becomes "12.50".
            TotalPriceBox.Text = Format(CDec(UnitPriceBox.Text) * CDec(QuantityBox.Text), "0.00")
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Handles both boxes; blanks take defaults before multiplying, e.g. price 2.5 and quantity 4
    ''' give "10.00". Text that CDec cannot convert throws and is logged.
    ''' </summary>
    Private Sub UnitPriceBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles QuantityBox.LostFocus, UnitPriceBox.LostFocus
        Try
            If Me.UnitPriceBox.Text = String.Empty Then
                Me.UnitPriceBox.Text = "0.00"
            End If
            If Me.QuantityBox.Text = String.Empty Then
                Me.QuantityBox.Text = "1"
            End If

            Me.TotalPriceBox.Text = Format(CDec(Me.UnitPriceBox.Text) * CDec(Me.QuantityBox.Text), "0.00")
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            ' Editing overwrites the row in place and leaves through Exit Sub, before the total
            ' recalculation and Me.Close below.
            If CInt(Me.Tag.ToString) > -1 Then
                PurchaseOrderForm.GetInstance.ListView1.Items(Me.Tag).Text = InventoryName.SelectedItem.ToString
                PurchaseOrderForm.GetInstance.ListView1.Items(Me.Tag).SubItems(1).Text = Me.DescriptionBox.Text
                PurchaseOrderForm.GetInstance.ListView1.Items(Me.Tag).SubItems(2).Text = Me.UnitPriceBox.Text
                PurchaseOrderForm.GetInstance.ListView1.Items(Me.Tag).SubItems(3).Text = Me.QuantityBox.Text
                PurchaseOrderForm.GetInstance.ListView1.Items(Me.Tag).SubItems(4).Text = Me.TotalPriceBox.Text
                Exit Sub
            Else
                ' Subitems are added in the column order the load code reads back.
                Dim alvItem As New ListViewItem
                alvItem.Text = InventoryName.SelectedItem.ToString
                alvItem.SubItems.Add(DescriptionBox.Text)
                alvItem.SubItems.Add(UnitPriceBox.Text)
                alvItem.SubItems.Add(QuantityBox.Text)
                alvItem.SubItems.Add(TotalPriceBox.Text)
                PurchaseOrderForm.GetInstance.ListView1.Items.Add(alvItem)
                alvItem = Nothing
                ' The order subtotal is the sum of column 4 over every row, including the one just
                ' added.
                Dim dblTotalInvoice As Decimal = 0
                For ij1 As Integer = 0 To PurchaseOrderForm.GetInstance.ListView1.Items.Count - 1
                    dblTotalInvoice = dblTotalInvoice + CDec(PurchaseOrderForm.GetInstance.ListView1.Items(ij1).SubItems(4).Text.ToString)
                Next
                ' Division and multiplication bind first, so this is subtotal + shipping + tax
                ' percent of subtotal + other; e.g. subtotal 100, shipping 10, tax 8, other 5
                ' gives "123.00". Val yields 0 for text with no leading number.
                PurchaseOrderForm.GetInstance._AddText_16.Text = Format((dblTotalInvoice + _
                    Val(PurchaseOrderForm.GetInstance.ShippingText.Text) + Val(PurchaseOrderForm.GetInstance.SalesTaxText.Text) / 100 * _
                            dblTotalInvoice + Val(PurchaseOrderForm.GetInstance.OtherText.Text)), "#,##0.00")
            End If
            Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
End Class
