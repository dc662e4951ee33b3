Partial Friend NotInheritable Class EntryEditForm
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Declaring these fields WithEvents lets handlers bind to them through Handles clauses, so
    ''' renaming or removing a field also breaks every Handles clause that names it.
    ''' </summary>
    Public WithEvents CompletedNotes As System.Windows.Forms.TextBox
    Public WithEvents WOAmount As DordeTia.Components.FunctionalityClass.MaskEdit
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

End Class
