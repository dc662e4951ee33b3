Partial Friend NotInheritable Class EntryEditForm
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Declaring these fields WithEvents lets handlers bind to them through Handles clauses, so
    ''' renaming or removing a field also breaks every Handles clause that names it.
    ''' </summary>
    Public WithEvents CompletedNotes As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Field declarations such as this one carry no logic; the save and list code reach the
    ''' controls through the Get accessors below.
    ''' </summary>
    Public WithEvents WOAmount As DordeTia.Components.FunctionalityClass.MaskEdit
    ''' <summary>
    ''' SaveRecord stores this box through GetBillableCheck as CInt(Checked), so checked becomes -1
    ''' and unchecked 0.
    ''' </summary>
    Public WithEvents BillableCheck As System.Windows.Forms.CheckBox
    Public WithEvents PrintedCheck As System.Windows.Forms.CheckBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GenerateNumber As System.Windows.Forms.Button
    Public WithEvents ItemDesc As System.Windows.Forms.TextBox
    Public WithEvents InventoryName As System.Windows.Forms.ComboBox
    Public WithEvents UnitPrice As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents EstimatedQuantity As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents EstimatedPrice As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents ActualQuantity As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents ActualPrice As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents label2Index1 As System.Windows.Forms.Label
    Public WithEvents label2Index0 As System.Windows.Forms.Label
    Public WithEvents label2Index2 As System.Windows.Forms.Label
    Public WithEvents label2Index3 As System.Windows.Forms.Label
    Public WithEvents label2Index4 As System.Windows.Forms.Label
    Public WithEvents label2Index5 As System.Windows.Forms.Label
    Public WithEvents label2Index6 As System.Windows.Forms.Label
    Public WithEvents label3Index1 As System.Windows.Forms.Label
    Public WithEvents InventoryId As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' SaveRecord rejects a blank or whitespace-only value. It then uses this text for the
    ''' duplicate check, the insert, the Id lookup and every item line it writes. OnGenerateIdClick
    ''' overwrites it.
    ''' </summary>
    Friend Function GetWorkOrderNum() As System.Windows.Forms.TextBox
        Return WorkOrderNum
    End Function

    ''' <summary>
    ''' Only SelectedIndex is read here. SaveRecord uses it as an index into GetComboBox1's items,
    ''' and -1 leaves the unit out of the update.
    ''' </summary>
    Friend Function GetUnitBox() As System.Windows.Forms.ComboBox
        Return UnitBox
    End Function

    ''' <summary>
    ''' This list needs at least as many items as the unit box. Otherwise the indexed read throws
    ''' and SaveRecord returns False.
    ''' </summary>
    Friend Function GetComboBox1() As System.Windows.Forms.ComboBox
        Return ComboBox1
    End Function

    Friend Function GetAddText1() As System.Windows.Forms.TextBox
        Return AddText1
    End Function

    Friend Function GetCallAssignedTo() As System.Windows.Forms.TextBox
        Return CallAssignedTo
    End Function

    ''' <summary>
    ''' SaveRecord calls SelectedItem.ToString on this combo, so saving with nothing selected fails.
    ''' </summary>
    Friend Function GetWorkTypeCombo() As System.Windows.Forms.ComboBox
        Return WorkTypeCombo
    End Function

    ''' <summary>
    ''' This combo and the next are saved as SelectedIndex, not as text.
    ''' </summary>
    Friend Function GetAddCombo3() As System.Windows.Forms.ComboBox
        Return AddCombo3
    End Function

    Friend Function GetAddCombo2() As System.Windows.Forms.ComboBox
        Return AddCombo2
    End Function

    ''' <summary>
    ''' The date pickers are saved through Value.ToString, formatted by the current culture.
    ''' </summary>
    Friend Function GetDateCalled() As System.Windows.Forms.DateTimePicker
        Return DateCalled
    End Function

    Friend Function GetDateScheduled() As System.Windows.Forms.DateTimePicker
        Return DateScheduled
    End Function

    Friend Function GetDtStarted() As System.Windows.Forms.DateTimePicker
        Return DtStarted
    End Function

    Friend Function GetDtEnded() As System.Windows.Forms.DateTimePicker
        Return DtEnded
    End Function

    Friend Function GetAddText11() As System.Windows.Forms.TextBox
        Return AddText11
    End Function

    Friend Function GetAddText12() As System.Windows.Forms.TextBox
        Return AddText12
    End Function

    Friend Function GetPrintedCheck() As System.Windows.Forms.CheckBox
        Return PrintedCheck
    End Function

    Friend Function GetBillableCheck() As System.Windows.Forms.CheckBox
        Return BillableCheck
    End Function

    ''' <summary>
    ''' When this control's trimmed text is empty, SaveRecord skips the amount column.
    ''' </summary>
    Friend Function GetWoAmountEdit() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return WoAmountEdit
    End Function

    Friend Function GetDescIssue() As System.Windows.Forms.TextBox
        Return DescIssue
    End Function

    Friend Function GetCompletedNotes() As System.Windows.Forms.TextBox
        Return CompletedNotes
    End Function

    Friend Function GetDtLastPerformed() As System.Windows.Forms.DateTimePicker
        Return DtLastPerformed
    End Function

    ''' <summary>
    ''' This combo is saved as its index, the same way as the other index combos.
    ''' </summary>
    Friend Function GetDoEveryCombo() As System.Windows.Forms.ComboBox
        Return DoEveryCombo
    End Function

    Friend Function GetWorkDone() As System.Windows.Forms.TextBox
        Return WorkDone
    End Function

    ''' <summary>
    ''' Each row's Text holds the inventory name, and SubItems 1 to 3 hold unit price, estimated
    ''' quantity and actual quantity. SaveRecord replaces the order's stored lines with exactly
    ''' these rows.
    ''' </summary>
    Friend Function GetListView1() As System.Windows.Forms.ListView
        Return ListView1
    End Function

    ''' <summary>
    ''' LoadSelectedItem multiplies this text by the unit price with CDec, e.g. 4 times 1.25 gives
    ''' 5. Text that is not numeric throws, and the exception is logged.
    ''' </summary>
    Friend Function GetEstimatedQuantityEdit() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return EstimatedQuantityEdit
    End Function

    Friend Function GetActualQuantityEdit() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return ActualQuantityEdit
    End Function

    Friend Function GetUnitPriceEdit() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return UnitPriceEdit
    End Function

    ''' <summary>
    ''' OnSaveClick uses the SelectedItem text as the row name. The SelectedIndex also picks the
    ''' matching entry in GetInventoryIdBox.
    ''' </summary>
    Friend Function GetInventoryNameBox() As System.Windows.Forms.ComboBox
        Return InventoryNameBox
    End Function

    ''' <summary>
    ''' SaveRecord never reads this total. It is filled by LoadSelectedItem and
    ''' OnListSelectionChanged.
    ''' </summary>
    Friend Function GetActualPriceEdit() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return ActualPriceEdit
    End Function

    Friend Function GetEstimatedPriceEdit() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return EstimatedPriceEdit
    End Function

    ''' <summary>
    ''' OnListSelectionChanged appends the entry at the name box's selected index to its lookup
    ''' query.
    ''' </summary>
    Friend Function GetInventoryIdBox() As System.Windows.Forms.ComboBox
        Return InventoryIdBox
    End Function

    ''' <summary>
    ''' This text is filled from the looked-up inventory record. If several rows return, the last
    ''' row read wins.
    ''' </summary>
    Friend Function GetItemDescBox() As System.Windows.Forms.TextBox
        Return ItemDescBox
    End Function

End Class
