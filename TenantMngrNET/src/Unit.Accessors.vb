Partial Public Class Unit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields declared Public are reachable from outside the assembly, unlike the Friend ones.
    ''' </summary>
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Description As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents, so any Handles ActionButton.* handler follows whichever button
    ''' SetActionButton stores.
    ''' </summary>
    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents UnitZip As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents UnitCity As System.Windows.Forms.TextBox
    Public WithEvents UnitAddr2 As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' GridTab, GridPanel, ListTab, ListPanel and ItemList are WithEvents fields too, so their
    ''' setters below move Handles-bound handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents GridTab As System.Windows.Forms.TabPage
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ListTab As System.Windows.Forms.TabPage
    Friend WithEvents ListPanel As System.Windows.Forms.Panel
    Friend WithEvents ItemList As System.Windows.Forms.ListView
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents LabelValue As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown keeps a Decimal Value within Minimum..Maximum, so fee amounts and grace
    ''' periods are bounded by those settings; assigning an out-of-range Value in code throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents FeeAmount As System.Windows.Forms.NumericUpDown
    Friend WithEvents BalloonTip As DevComponents.DotNetBar.BalloonTip

    ''' <summary>
    ''' Accessors the designer and form code call for these controls. Names the fields don't carry
    ''' reach the field that holds the same control (the designer's Name or the values it loads).
    ''' </summary>
    Friend Function GetActionButton() As System.Windows.Forms.Button
        Return ActionButton
    End Function
    ''' <summary>
    ''' Setters here only assign the field: the new control is not added to the form's Controls
    ''' collection and the old one is not removed, so the replaced control stays on screen unless
    ''' the caller moves it.
    ''' </summary>
    Friend Sub SetActionButton(ByVal value As System.Windows.Forms.Button)
        ActionButton = value
    End Sub
    ''' <summary>
    ''' The discard pair reaches the Close_Button field, so GetDiscardButton and code using
    ''' Close_Button always see the same button.
    ''' </summary>
    Friend Function GetDiscardButton() As System.Windows.Forms.Button
        Return Close_Button
    End Function
    Friend Sub SetDiscardButton(ByVal value As System.Windows.Forms.Button)
        Close_Button = value
    End Sub
    ''' <summary>
    ''' The save pair maps straight to Save_Button, the field its name matches.
    ''' </summary>
    Friend Function GetSaveButton() As System.Windows.Forms.Button
        Return Save_Button
    End Function
    Friend Sub SetSaveButton(ByVal value As System.Windows.Forms.Button)
        Save_Button = value
    End Sub
    ''' <summary>
    ''' Replacing TabControl1 through SetTabControl leaves TabPage1 to TabPage4, GridTab and ListTab
    ''' pointing at the pages they already held.
    ''' </summary>
    Friend Function GetTabControl() As System.Windows.Forms.TabControl
        Return TabControl1
    End Function
    Friend Sub SetTabControl(ByVal value As System.Windows.Forms.TabControl)
        TabControl1 = value
    End Sub
    ''' <summary>
    ''' The tab page setters change only which page the field refers to; the TabPages collection of
    ''' TabControl1 keeps the page it already had.
    ''' </summary>
    Friend Function GetTabPage1() As System.Windows.Forms.TabPage
        Return TabPage1
    End Function
    Friend Sub SetTabPage1(ByVal value As System.Windows.Forms.TabPage)
        TabPage1 = value
    End Sub
    Friend Function GetTabPage2() As System.Windows.Forms.TabPage
        Return TabPage2
    End Function
    Friend Sub SetTabPage2(ByVal value As System.Windows.Forms.TabPage)
        TabPage2 = value
    End Sub
    Friend Function GetTabPage3() As System.Windows.Forms.TabPage
        Return TabPage3
    End Function
    Friend Sub SetTabPage3(ByVal value As System.Windows.Forms.TabPage)
        TabPage3 = value
    End Sub
    Friend Function GetTabPage4() As System.Windows.Forms.TabPage
        Return TabPage4
    End Function
    Friend Sub SetTabPage4(ByVal value As System.Windows.Forms.TabPage)
        TabPage4 = value
    End Sub
    Friend Function GetGridTab() As System.Windows.Forms.TabPage
        Return GridTab
    End Function
    Friend Sub SetGridTab(ByVal value As System.Windows.Forms.TabPage)
        GridTab = value
    End Sub
    Friend Function GetListTab() As System.Windows.Forms.TabPage
        Return ListTab
    End Function
    Friend Sub SetListTab(ByVal value As System.Windows.Forms.TabPage)
        ListTab = value
    End Sub
    Friend Function GetPanel1() As System.Windows.Forms.Panel
        Return Panel1
    End Function
    Friend Sub SetPanel1(ByVal value As System.Windows.Forms.Panel)
        Panel1 = value
    End Sub
    Friend Function GetPanel2() As System.Windows.Forms.Panel
        Return Panel2
    End Function
    Friend Sub SetPanel2(ByVal value As System.Windows.Forms.Panel)
        Panel2 = value
    End Sub
    Friend Function GetPanel3() As System.Windows.Forms.Panel
        Return Panel3
    End Function
    Friend Sub SetPanel3(ByVal value As System.Windows.Forms.Panel)
        Panel3 = value
    End Sub
    ''' <summary>
    ''' Panel1 to Panel3 keep their field names, but from here the names differ: the bill-code pair
    ''' reaches Panel4 and the config pair below reaches Panel5.
    ''' </summary>
    Friend Function GetBillCodePanel() As System.Windows.Forms.Panel
        Return Panel4
    End Function
    Friend Sub SetBillCodePanel(ByVal value As System.Windows.Forms.Panel)
        Panel4 = value
    End Sub
    Friend Function GetConfigPanel() As System.Windows.Forms.Panel
        Return Panel5
    End Function
    Friend Sub SetConfigPanel(ByVal value As System.Windows.Forms.Panel)
        Panel5 = value
    End Sub
    Friend Function GetGridPanel() As System.Windows.Forms.Panel
        Return GridPanel
    End Function
    Friend Sub SetGridPanel(ByVal value As System.Windows.Forms.Panel)
        GridPanel = value
    End Sub
    Friend Function GetListPanel() As System.Windows.Forms.Panel
        Return ListPanel
    End Function
    Friend Sub SetListPanel(ByVal value As System.Windows.Forms.Panel)
        ListPanel = value
    End Sub
    Friend Function GetComboBox1() As System.Windows.Forms.ComboBox
        Return ComboBox1
    End Function
    Friend Sub SetComboBox1(ByVal value As System.Windows.Forms.ComboBox)
        ComboBox1 = value
    End Sub
    ''' <summary>
    ''' The secondary combo is the ComboBox2 field, while ComboBox1 keeps its own name in the pair
    ''' above.
    ''' </summary>
    Friend Function GetSecondaryCombo() As System.Windows.Forms.ComboBox
        Return ComboBox2
    End Function
    Friend Sub SetSecondaryCombo(ByVal value As System.Windows.Forms.ComboBox)
        ComboBox2 = value
    End Sub
    Friend Function GetPropertyCombo() As System.Windows.Forms.ComboBox
        Return PropertyCombo
    End Function
    Friend Sub SetPropertyCombo(ByVal value As System.Windows.Forms.ComboBox)
        PropertyCombo = value
    End Sub
    Friend Function GetFloorplan() As System.Windows.Forms.ComboBox
        Return Floorplan
    End Function
    Friend Sub SetFloorplan(ByVal value As System.Windows.Forms.ComboBox)
        Floorplan = value
    End Sub
    ''' <summary>
    ''' The pairs named with a Combo suffix reach fields without it: FeeType here, then UnitState
    ''' and UnitType.
    ''' </summary>
    Friend Function GetFeeTypeCombo() As System.Windows.Forms.ComboBox
        Return FeeType
    End Function
    Friend Sub SetFeeTypeCombo(ByVal value As System.Windows.Forms.ComboBox)
        FeeType = value
    End Sub
    Friend Function GetUnitStateCombo() As System.Windows.Forms.ComboBox
        Return UnitState
    End Function
    Friend Sub SetUnitStateCombo(ByVal value As System.Windows.Forms.ComboBox)
        UnitState = value
    End Sub
    Friend Function GetUnitTypeCombo() As System.Windows.Forms.ComboBox
        Return UnitType
    End Function
    Friend Sub SetUnitTypeCombo(ByVal value As System.Windows.Forms.ComboBox)
        UnitType = value
    End Sub
    Friend Function GetReadyMove() As System.Windows.Forms.ComboBox
        Return ReadyMove
    End Function
    Friend Sub SetReadyMove(ByVal value As System.Windows.Forms.ComboBox)
        ReadyMove = value
    End Sub
    Friend Function GetOccupied() As System.Windows.Forms.ComboBox
        Return Occupied
    End Function
    Friend Sub SetOccupied(ByVal value As System.Windows.Forms.ComboBox)
        Occupied = value
    End Sub
    ''' <summary>
    ''' GetIntervalCombo and GetAllowPetsCombo have no setters and return the same Occupied combo as
    ''' GetOccupied, so SetOccupied changes what all three return, and a selection made through any
    ''' one of them is the selection read through the others.
    ''' </summary>
    Friend Function GetIntervalCombo() As System.Windows.Forms.ComboBox
        Return Occupied
    End Function
    Friend Function GetAllowPetsCombo() As System.Windows.Forms.ComboBox
        Return Occupied
    End Function
    ''' <summary>
    ''' SquareFoot, Rent, Deposit and PetDeposit map to fields of the same name; the unit size and
    ''' unit deposit pairs further down do not.
    ''' </summary>
    Friend Function GetSquareFoot() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return SquareFoot
    End Function
    Friend Sub SetSquareFoot(ByVal value As DordeTia.Components.FunctionalityClass.MaskEdit)
        SquareFoot = value
    End Sub
    Friend Function GetRent() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return Rent
    End Function
    Friend Sub SetRent(ByVal value As DordeTia.Components.FunctionalityClass.MaskEdit)
        Rent = value
    End Sub
    Friend Function GetDeposit() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return Deposit
    End Function
    Friend Sub SetDeposit(ByVal value As DordeTia.Components.FunctionalityClass.MaskEdit)
        Deposit = value
    End Sub
    Friend Function GetPetDeposit() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return PetDeposit
    End Function
    Friend Sub SetPetDeposit(ByVal value As DordeTia.Components.FunctionalityClass.MaskEdit)
        PetDeposit = value
    End Sub
    ''' <summary>
    ''' Unit size reads and writes the Bedrooms field, the same one GetBedrooms returns, so
    ''' SetUnitSize also changes what GetBedrooms gives back.
    ''' </summary>
    Friend Function GetUnitSize() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return Bedrooms
    End Function
    Friend Sub SetUnitSize(ByVal value As DordeTia.Components.FunctionalityClass.MaskEdit)
        Bedrooms = value
    End Sub
    ''' <summary>
    ''' Unit deposit reads and writes the Bathrooms field, not Deposit; GetBathrooms and GetBeds
    ''' return that same field, so SetUnitDeposit changes all three.
    ''' </summary>
    Friend Function GetUnitDeposit() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return Bathrooms
    End Function
    Friend Sub SetUnitDeposit(ByVal value As DordeTia.Components.FunctionalityClass.MaskEdit)
        Bathrooms = value
    End Sub
    ''' <summary>
    ''' No setter of its own: Bedrooms is replaced through SetUnitSize.
    ''' </summary>
    Friend Function GetBedrooms() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return Bedrooms
    End Function
    Friend Function GetBathrooms() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return Bathrooms
    End Function
    ''' <summary>
    ''' Beds shares the Bathrooms field with GetBathrooms and GetUnitDeposit; after
    ''' SetUnitDeposit(x), GetBeds() returns x.
    ''' </summary>
    Friend Function GetBeds() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return Bathrooms
    End Function
    Friend Function GetVacateDate() As System.Windows.Forms.DateTimePicker
        Return vacateDate
    End Function
    Friend Sub SetVacateDate(ByVal value As System.Windows.Forms.DateTimePicker)
        vacateDate = value
    End Sub
    ''' <summary>
    ''' GetCarpetDate and GetEndDate below also return dateCarpet and have no setters, so
    ''' SetDateCarpet replaces the picker that all three return.
    ''' </summary>
    Friend Function GetDateCarpet() As System.Windows.Forms.DateTimePicker
        Return dateCarpet
    End Function
    Friend Sub SetDateCarpet(ByVal value As System.Windows.Forms.DateTimePicker)
        dateCarpet = value
    End Sub
    Friend Function GetCarpetDate() As System.Windows.Forms.DateTimePicker
        Return dateCarpet
    End Function
    Friend Function GetEndDate() As System.Windows.Forms.DateTimePicker
        Return dateCarpet
    End Function
    ''' <summary>
    ''' Numeric days is the FeeValue field; GetInvestAmount and GetLateFee return it too, so
    ''' SetNumericDays changes all three.
    ''' </summary>
    Friend Function GetNumericDays() As System.Windows.Forms.NumericUpDown
        Return FeeValue
    End Function
    Friend Sub SetNumericDays(ByVal value As System.Windows.Forms.NumericUpDown)
        FeeValue = value
    End Sub
    ''' <summary>
    ''' GracePeriod is a separate control, not shared with any other accessor here.
    ''' </summary>
    Friend Function GetGracePeriodDays() As System.Windows.Forms.NumericUpDown
        Return GracePeriod
    End Function
    Friend Sub SetGracePeriodDays(ByVal value As System.Windows.Forms.NumericUpDown)
        GracePeriod = value
    End Sub
    ''' <summary>
    ''' This is the same FeeValue control as GetNumericDays, so a value entered as an investment
    ''' amount is the value read back as a day count or late fee.
    ''' </summary>
    Friend Function GetInvestAmount() As System.Windows.Forms.NumericUpDown
        Return FeeValue
    End Function
    ''' <summary>
    ''' Late fee reads FeeValue, not the FeeAmount field declared above; FeeAmount has no accessor
    ''' pair here.
    ''' </summary>
    Friend Function GetLateFee() As System.Windows.Forms.NumericUpDown
        Return FeeValue
    End Function
    Friend Function GetGridView() As System.Windows.Forms.DataGridView
        Return DataGridView1
    End Function
    Friend Sub SetGridView(ByVal value As System.Windows.Forms.DataGridView)
        DataGridView1 = value
    End Sub
    ''' <summary>
    ''' ListView2 has an accessor pair under its own name, while ListView1 is reached only as the
    ''' dashboard list.
    ''' </summary>
    Friend Function GetListView2() As System.Windows.Forms.ListView
        Return ListView2
    End Function
    Friend Sub SetListView2(ByVal value As System.Windows.Forms.ListView)
        ListView2 = value
    End Sub
    ''' <summary>
    ''' ItemList is WithEvents, so SetItemList carries any Handles ItemList.* handlers over to the
    ''' new list view.
    ''' </summary>
    Friend Function GetItemList() As System.Windows.Forms.ListView
        Return ItemList
    End Function
    Friend Sub SetItemList(ByVal value As System.Windows.Forms.ListView)
        ItemList = value
    End Sub
    ''' <summary>
    ''' The dashboard list is ListView1 and has no setter, unlike ListView2 and ItemList.
    ''' </summary>
    Friend Function GetDashboardList() As System.Windows.Forms.ListView
        Return ListView1
    End Function
    ''' <summary>
    ''' The bill code list is the ListBox1 field.
    ''' </summary>
    Friend Function GetBillCodeList() As System.Windows.Forms.ListBox
        Return ListBox1
    End Function
    Friend Sub SetBillCodeList(ByVal value As System.Windows.Forms.ListBox)
        ListBox1 = value
    End Sub
    ''' <summary>
    ''' ColumnHeader5 to ColumnHeader8 keep their own names in these accessor names.
    ''' </summary>
    Friend Function GetColumnHeader5() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader5
    End Function
    Friend Sub SetColumnHeader5(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader5 = value
    End Sub
    Friend Function GetColumnHeader6() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader6
    End Function
    Friend Sub SetColumnHeader6(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader6 = value
    End Sub
    Friend Function GetColumnHeader7() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader7
    End Function
    Friend Sub SetColumnHeader7(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader7 = value
    End Sub
    Friend Function GetColumnHeader8() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader8
    End Function
    Friend Sub SetColumnHeader8(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader8 = value
    End Sub
    ''' <summary>
    ''' Grid headers 1 to 4 map to ColumnHeader9 through ColumnHeader12, an offset of 8:
    ''' GetGridHeader3 returns ColumnHeader11.
    ''' </summary>
    Friend Function GetGridHeader1() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader9
    End Function
    Friend Sub SetGridHeader1(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader9 = value
    End Sub
    Friend Function GetGridHeader2() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader10
    End Function
    Friend Sub SetGridHeader2(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader10 = value
    End Sub
    Friend Function GetGridHeader3() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader11
    End Function
    Friend Sub SetGridHeader3(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader11 = value
    End Sub
    Friend Function GetGridHeader4() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader12
    End Function
    Friend Sub SetGridHeader4(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader12 = value
    End Sub
    ''' <summary>
    ''' Item headers 1 to 4 map directly to ColumnHeader1 through ColumnHeader4, but item header 5
    ''' reaches ColumnHeader13, because ColumnHeader5 to ColumnHeader12 belong to the pairs above.
    ''' </summary>
    Friend Function GetItemHeader1() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader1
    End Function
    Friend Sub SetItemHeader1(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader1 = value
    End Sub
    Friend Function GetItemHeader2() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader2
    End Function
    Friend Sub SetItemHeader2(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader2 = value
    End Sub
    Friend Function GetItemHeader3() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader3
    End Function
    Friend Sub SetItemHeader3(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader3 = value
    End Sub
    Friend Function GetItemHeader4() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader4
    End Function
    Friend Sub SetItemHeader4(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader4 = value
    End Sub
    Friend Function GetItemHeader5() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader13
    End Function
    Friend Sub SetItemHeader5(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader13 = value
    End Sub
    Friend Function GetPaneCaption2() As DordeTia.Components.AppearanceClass.GradientLabel
        Return PaneCaption2
    End Function
    Friend Sub SetPaneCaption2(ByVal value As DordeTia.Components.AppearanceClass.GradientLabel)
        PaneCaption2 = value
    End Sub
    Friend Function GetToolTip1() As System.Windows.Forms.ToolTip
        Return ToolTip1
    End Function
    Friend Sub SetToolTip1(ByVal value As System.Windows.Forms.ToolTip)
        ToolTip1 = value
    End Sub
    ''' <summary>
    ''' BalloonTip is WithEvents, so assigning it through SetBalloonTip rebinds any Handles
    ''' BalloonTip.* handlers to the new instance.
    ''' </summary>
    Friend Function GetBalloonTip() As DevComponents.DotNetBar.BalloonTip
        Return BalloonTip
    End Function
    Friend Sub SetBalloonTip(ByVal value As DevComponents.DotNetBar.BalloonTip)
        BalloonTip = value
    End Sub
End Class
