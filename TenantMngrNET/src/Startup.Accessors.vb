' Declares the Startup ribbon form's controls as event-aware fields and gives code elsewhere in
' the same assembly access to some of its combo boxes and its bar manager. The fields hold ribbon
' panels, tabs, ribbon bars, item containers and button items, plus standard list boxes, buttons
' and task boxes. The Friend getters return the same control instances the form displays, so
' callers read and change the live UI rather than a copy. A field reads as Nothing until a control
' has been assigned to it, so callers must wait until the form's controls exist.
Imports DevComponents.DotNetBar

Partial Public Class Startup
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    ''' <summary>
    ''' Every field below is WithEvents. Any method whose Handles clause names a field is attached
    ''' to whatever control is currently stored in it. Assigning a different control moves those
    ''' handlers to the new one, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents MainRibbonPanel As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents HomeRibbonTab As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents HomeRibbonBar As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents SecondaryTab As DevComponents.DotNetBar.TabItem
    Friend WithEvents HelpTooltip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents ToolsTab As DevComponents.DotNetBar.TabItem
    Friend WithEvents PrimaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SecondaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TertiaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents QuaternaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents QuinaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SenaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SecondaryRibbonBar As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents SeptenaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OctonaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents NonaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DenaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PrimaryItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents UndenaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DuodenaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TredenaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TertiaryRibbonBar As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents SecondaryItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents QuattuordenaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents QuindenaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SexdenaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TertiaryItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents SeptendenaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OctodenaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents QuaternaryItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents NovemdenaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents VigenaryButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SecondaryRibbonPanel As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents SecondaryRibbonTab As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents TertiaryRibbonBarItem As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents NewPropertyButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents QuinaryItemContainer As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents TrigintaOneButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ExpandablePanelHost As DevComponents.DotNetBar.ExpandablePanel
    ''' <summary>
    ''' The task box, list box and plain Button fields are typed by their concrete classes, so code
    ''' can call class-specific members without casting.
    ''' </summary>
    Friend WithEvents FirstTaskBox As SteepValley.Windows.Forms.ThemedControls.XPTaskBox
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents FirstListBox As System.Windows.Forms.ListBox
    Friend WithEvents SecondListBox As System.Windows.Forms.ListBox
    Friend WithEvents SecondTaskBox As SteepValley.Windows.Forms.ThemedControls.XPTaskBox
    Friend WithEvents ThirdListBox As System.Windows.Forms.ListBox
    Friend WithEvents FourthListBox As System.Windows.Forms.ListBox
    Friend WithEvents SecondConfirmButton As System.Windows.Forms.Button
    Friend WithEvents FifthListBox As System.Windows.Forms.ListBox
    Friend WithEvents SixthListBox As System.Windows.Forms.ListBox
    Friend WithEvents ThirdTaskBox As SteepValley.Windows.Forms.ThemedControls.XPTaskBox
    Friend WithEvents MainBar As DevComponents.DotNetBar.Bar
    Friend WithEvents MainExpandableSplitter As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents NoteRichTextBox As DordeTia.Components.FunctionalityClass.RichTextBoxEx
    Friend WithEvents TrigintaTwoButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TrigintaThreeButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TrigintaFourButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TrigintaFiveButton As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' ButtonItem6 through ButtonItem9 use a different naming pattern but are the same ButtonItem
    ''' type, and WithEvents wiring works for them just as it does for the other buttons.
    ''' </summary>
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ExtraButton As System.Windows.Forms.Button

    ''' <summary>
    ''' ComboBox is a reference type, so any change a caller makes to the returned box's items, text
    ''' or selection appears on the form immediately.
    ''' </summary>
    Friend Function GetFormFileBox() As System.Windows.Forms.ComboBox
        Return FormFileBox
    End Function

    ''' <summary>
    ''' Like every getter here, this reads the field at call time and returns Nothing if no combo
    ''' has been assigned yet.
    ''' </summary>
    Friend Function GetUnitNameCombo() As System.Windows.Forms.ComboBox
        Return UnitNameCombo
    End Function

    ''' <summary>
    ''' The ID combos are returned by getters separate from the name combos. Nothing here links
    ''' their selections, so a caller that needs a name and its ID together must fetch both and keep
    ''' them in step itself.
    ''' </summary>
    Friend Function GetUnitIdCombo() As System.Windows.Forms.ComboBox
        Return UnitIdCombo
    End Function

    Friend Function GetPropertyNameCombo() As System.Windows.Forms.ComboBox
        Return PropertyNameCombo
    End Function

    Friend Function GetPropertyIdCombo() As System.Windows.Forms.ComboBox
        Return PropertyIdCombo
    End Function

    ''' <summary>
    ''' Returns the manager instance the form already holds rather than creating a new one.
    ''' </summary>
    Friend Function GetDotNetBarManager1() As DevComponents.DotNetBar.DotNetBarManager
        Return DotNetBarManager1
    End Function

End Class
