Imports System.Data.DataTable
Imports System.Data.OleDb
Imports System.Math
Imports DordeTia.Components.FunctionalityClass
Imports DordeTia.Components.AppearanceClass
Partial Public Class EditOccup
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend fields can be reached by any code in the same assembly, and WithEvents lets methods
    ''' bind to their events through Handles clauses. Each of these ButtonItem fields reads Nothing
    ''' until something assigns it, so code that runs before then must not touch its members.
    ''' </summary>
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Public WithEvents fields can be replaced from outside this assembly. Assigning a new control
    ''' moves any Handles-clause handlers from the old control to the new one.
    ''' </summary>
    Public WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' DriverLic, Auto1, Auto2, License1 and License2 are plain TextBox controls, so code that
    ''' reads them gets the raw Text exactly as typed, with no input mask applied. None of them has
    ''' an accessor pair, so other code reaches them only through these Public fields.
    ''' </summary>
    Public WithEvents DriverLic As System.Windows.Forms.TextBox
    Public WithEvents Auto1 As System.Windows.Forms.TextBox
    Public WithEvents Auto2 As System.Windows.Forms.TextBox
    Public WithEvents License1 As System.Windows.Forms.TextBox
    Public WithEvents License2 As System.Windows.Forms.TextBox
    Public WithEvents Notes As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Names such as Label1_28 and Label3_4 belong to single Label fields. The part after the
    ''' underscore is just part of the name, not an index, since each one is declared as a separate
    ''' field.
    ''' </summary>
    Public WithEvents Label1_28 As System.Windows.Forms.Label
    Public WithEvents Label1_16 As System.Windows.Forms.Label
    Public WithEvents Label3_4 As System.Windows.Forms.Label
    Public WithEvents Label3_3 As System.Windows.Forms.Label
    Public WithEvents Label1_24 As System.Windows.Forms.Label
    ''' <summary>
    ''' CloseButton and SaveButton are Friend rather than Public, so only code inside this assembly
    ''' can swap them. It does so through the fields or through SetCloseButton and SetSaveButton,
    ''' and either way a new button inherits the Handles-clause handlers.
    ''' </summary>
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    ''' <summary>
    ''' TabItem1 to TabItem4 are DotNetBar tab items, while TabControl1 and TabPage1 to TabPage6
    ''' below are standard Windows Forms types. The form keeps fields of both kinds, and each field
    ''' has its own Get/Set pair.
    ''' </summary>
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem3 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem4 As DevComponents.DotNetBar.TabItem
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' EmpState is returned both by GetEmpState and by the read-only GetStateCodes, so both methods
    ''' hand out one and the same ComboBox. A change made through either one is seen by the other.
    ''' </summary>
    Friend WithEvents EmpState As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' SSN, HomePhone, EmpZip, CellPhone and EmpWorkPhone use the imported MaskEdit type rather
    ''' than TextBox. SetSsn, SetHomePhone, SetCellPhone and SetEmpWorkPhone accept only a MaskEdit,
    ''' so a plain TextBox cannot be swapped in through them.
    ''' </summary>
    Friend WithEvents SSN As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label1_32 As System.Windows.Forms.Label
    Friend WithEvents HomePhone As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents EmpCompany As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' EmpZip is Public like the text boxes around it but has no accessor pair, so other code
    ''' reaches it only through this field. The same holds for EmpCompany, EmpCity and EmpAddr1.
    ''' </summary>
    Public WithEvents EmpZip As DordeTia.Components.FunctionalityClass.MaskEdit
    Public WithEvents EmpCity As System.Windows.Forms.TextBox
    Public WithEvents EmpAddr1 As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' CellPhone is also what the read-only GetIdNumber returns. After SetCellPhone replaces it,
    ''' GetIdNumber hands out the new MaskEdit as well.
    ''' </summary>
    Friend WithEvents CellPhone As DordeTia.Components.FunctionalityClass.MaskEdit
    Friend WithEvents EmpWorkPhone As DordeTia.Components.FunctionalityClass.MaskEdit
    ''' <summary>
    ''' LastName and FirstName have no accessors, so callers read and write these Public fields
    ''' directly.
    ''' </summary>
    Public WithEvents LastName As System.Windows.Forms.TextBox
    Public WithEvents FirstName As System.Windows.Forms.TextBox
    Public WithEvents Label1_14 As System.Windows.Forms.Label
    ''' <summary>
    ''' AltState has no accessor of its own. The two state getters at the end of the class return
    ''' EmpState and ComboBox1, not this combo.
    ''' </summary>
    Friend WithEvents AltState As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Employ is handed out only by the read-only GetJobTitleCombo. No setter exists for it, so
    ''' replacing it means assigning this field directly.
    ''' </summary>
    Friend WithEvents Employ As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ReasonMove through TenantType have no accessor pairs. Code that fills or reads these combos
    ''' must use the fields, and they read Nothing until assigned.
    ''' </summary>
    Friend WithEvents ReasonMove As System.Windows.Forms.ComboBox
    Friend WithEvents MovedFrom As System.Windows.Forms.ComboBox
    Friend WithEvents MediaSource As System.Windows.Forms.ComboBox
    Friend WithEvents Income As System.Windows.Forms.ComboBox
    Friend WithEvents Age As System.Windows.Forms.ComboBox
    Friend WithEvents TenantType As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' PaneCaption2 is reached through GetGradientLabel1 and SetGradientLabel1. No field named
    ''' GradientLabel1 exists, so that accessor name is the only link to this caption.
    ''' </summary>
    Friend WithEvents PaneCaption2 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' PropertyBox answers to GetComboBox9 and SetComboBox9, and UnitBox and LeaseTerm fill numbers
    ''' 10 and 11. That is why the ComboBox fields jump from ComboBox8 to ComboBox12 while every
    ''' number from 1 to 13 still maps to exactly one combo.
    ''' </summary>
    Friend WithEvents PropertyBox As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' MoveIn backs GetDateTimePicker4 and MoveOut backs GetDateTimePicker3, so those numbers run
    ''' opposite to the order in which the two fields are declared. LeaseSigned backs number 5,
    ''' while LeaseEnds and LeaseBegins have no numbered accessor.
    ''' </summary>
    Friend WithEvents MoveIn As System.Windows.Forms.DateTimePicker
    Friend WithEvents MoveOut As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LeaseEnds As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LeaseBegins As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LeaseTerm As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents LeaseSigned As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' LeaseAgent and SecurityCode have no accessor pairs, so callers use these fields directly.
    ''' </summary>
    Friend WithEvents LeaseAgent As System.Windows.Forms.TextBox
    Friend WithEvents SecurityCode As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    ''' <summary>
    ''' ListView1 is returned both by GetListView1 and by GetBillingHistoryList. Calling
    ''' SetListView1 therefore changes what both of them return.
    ''' </summary>
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    ''' <summary>
    ''' ColumnHeader1 to ColumnHeader8 each have a Get/Set pair. Assigning one of these fields does
    ''' not touch a ListView's Columns collection, which keeps whatever header object was added to
    ''' it.
    ''' </summary>
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' This PasswordChar field is a CheckBox, even though it shares its name with a TextBox
    ''' property. Inside this Form the bare name resolves to the field, and GetCheckBox1 and
    ''' SetCheckBox1 read and replace it.
    ''' </summary>
    Friend WithEvents PasswordChar As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' UnitBox is returned by GetComboBox10, GetJobsCombo and GetOccupantComboBox, so those three
    ''' accessors share the one control and all follow a replacement made through SetComboBox10.
    ''' </summary>
    Friend WithEvents UnitBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Shared fields hold one value for the whole application, not one per EditOccup instance.
    ''' </summary>
    Private Shared _defInstance As EditOccup
    ''' <summary>
    ''' This field starts False, the Boolean default. Being Shared like _defInstance, it holds one
    ''' value for the whole application rather than one per form.
    ''' </summary>
    Private Shared _creatingInstance As Boolean
    ''' <summary>
    ''' An unassigned RecordId reads as 0, because Integer fields default to zero rather than
    ''' Nothing.
    ''' </summary>
    Friend RecordId As Integer
    ''' <summary>
    ''' _isBusy and _hasChanges are Private, so only code in the EditOccup class can read or change
    ''' them. The explicit False matches the default a Boolean field would have anyway.
    ''' </summary>
    Private _isBusy As Boolean = False
    ''' <summary>
    ''' PendingSecondaryId and PendingPrimaryId are Friend, so any code in the assembly can set
    ''' them. Because an explicit 0 and a never-set value read the same, a 0 here cannot be told
    ''' apart from an id that was never assigned.
    ''' </summary>
    Friend PendingSecondaryId As Integer = 0
    Friend PendingPrimaryId As Integer = 0
    Private _hasChanges As Boolean = False
    ''' <summary>
    ''' This array is Nothing until it is assigned, so check it before reading its Length or its
    ''' elements.
    ''' </summary>
    Friend _occupants() As String
    ''' <summary>
    ''' All six amounts start at zero as Decimal, so currency sums built from them carry no binary
    ''' floating-point rounding error.
    ''' </summary>
    Friend _rentAmount As Decimal = 0D
    ''' <summary>
    ''' The D suffix makes each zero a Decimal literal, so none of these initializers passes through
    ''' a Double conversion.
    ''' </summary>
    Friend _depositAmount As Decimal = 0D
    Friend _feeAmount As Decimal = 0D
    Friend _balanceDue As Decimal = 0D
    Friend _prepaidAmount As Decimal = 0D
    Friend _lateFee As Decimal = 0D
    ''' <summary>
    ''' DialogAccepted is a plain Friend field, separate from the Form's DialogResult property. It
    ''' starts False and changes only when some code assigns it.
    ''' </summary>
    Friend DialogAccepted As Boolean = False

    ''' <summary>
    ''' Builds the form in a fixed order: the base Form first, then the designer controls, then the
    ''' MDI parent link, then showing the parent. Creating an EditOccup therefore also makes
    ''' Startup.DefInst visible.
    ''' </summary>
    Public Sub New()
        ' An explicit MyBase.New must be the first statement of a VB constructor, so Form's own
        ' setup finishes before any control is created.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Startup.DefInst must be an MDI container, or assigning it as MdiParent throws
        ' ArgumentException. This runs after InitializeComponent, so the form joins the parent
        ' with all its controls already built.
        Me.MdiParent = Startup.DefInst
        ' A child form is only seen inside its parent, so the parent is shown too. Calling Show on
        ' a parent that is already visible has no further effect.
        Startup.DefInst.Show()
    End Sub

    ''' <summary>
    ''' Managed objects are released only when disposing is True. On the finalizer path the
    ''' container is left alone, but the base call always runs so the window handle is still freed.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' _components stays Nothing when no designer components were added to it, so the check
        ' avoids a NullReferenceException.
        If disposing AndAlso Not _components Is Nothing Then
            ' Disposing the container disposes each component that was added to it, so those
            ' components need no separate cleanup here.
            _components.Dispose()
        End If
        ' When disposing is True, Form's own Dispose also disposes the child controls in its
        ' Controls collection. Controls that are held only by fields and were never added there
        ' are not reached by this call.
        MyBase.Dispose(disposing)
    End Sub

    ' Controls behind the accessors that have no field of their own. The designer uses Label2-Label10
    ' and Panel1-Panel3 both directly and through the accessors, for other controls, so those
    ' accessors keep their own fields (Panel5-Panel7 by declaration order; the labels of the Rent tab).
    Friend WithEvents ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8, ComboBox12, ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1, DateTimePicker2 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' TextBox1 and TextBox2 follow the same rule: two separate WithEvents TextBox fields that
    ''' share one declaration.
    ''' </summary>
    Friend WithEvents TextBox1, TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unlike the fields declared above, these are Private and not WithEvents, so no Handles clause
    ''' can bind to them. SetLabel2 to SetLabel10 only swap the stored reference.
    ''' </summary>
    Private _rentLabel2, _rentLabel3, _rentLabel4, _rentLabel5, _rentLabel6, _rentLabel7, _rentLabel8, _rentLabel9, _rentLabel10 As System.Windows.Forms.Label

    ' Accessors of the designer's controls, some under their fields' other names.
    Friend Function GetBalloonTip1() As DevComponents.DotNetBar.BalloonTip
        ' Each Get/Set pair below returns or replaces one field and does nothing more. A setter
        ' changes which object the field points to but leaves the form's Controls collection
        ' alone, so a control passed in is not displayed unless it is added there as well.
        Return BalloonTip1
    End Function
    Friend Sub SetBalloonTip1(ByVal value As DevComponents.DotNetBar.BalloonTip)
        ' BalloonTip1 is WithEvents, so this assignment moves any Handles-clause handlers from the
        ' old object to the new value.
        BalloonTip1 = value
    End Sub
    Friend Function GetButton1() As System.Windows.Forms.Button
        Return Button1
    End Function
    Friend Sub SetButton1(ByVal value As System.Windows.Forms.Button)
        Button1 = value
    End Sub
    Friend Function GetButton2() As System.Windows.Forms.Button
        Return Button2
    End Function
    Friend Sub SetButton2(ByVal value As System.Windows.Forms.Button)
        Button2 = value
    End Sub
    Friend Function GetButton3() As System.Windows.Forms.Button
        Return Button3
    End Function
    Friend Sub SetButton3(ByVal value As System.Windows.Forms.Button)
        Button3 = value
    End Sub
    Friend Function GetButtonItem1() As DevComponents.DotNetBar.ButtonItem
        Return ButtonItem1
    End Function
    Friend Sub SetButtonItem1(ByVal value As DevComponents.DotNetBar.ButtonItem)
        ButtonItem1 = value
    End Sub
    Friend Function GetButtonItem2() As DevComponents.DotNetBar.ButtonItem
        Return ButtonItem2
    End Function
    Friend Sub SetButtonItem2(ByVal value As DevComponents.DotNetBar.ButtonItem)
        ButtonItem2 = value
    End Sub
    Friend Function GetButtonItem3() As DevComponents.DotNetBar.ButtonItem
        Return ButtonItem3
    End Function
    Friend Sub SetButtonItem3(ByVal value As DevComponents.DotNetBar.ButtonItem)
        ButtonItem3 = value
    End Sub
    Friend Function GetButtonItem4() As DevComponents.DotNetBar.ButtonItem
        Return ButtonItem4
    End Function
    Friend Sub SetButtonItem4(ByVal value As DevComponents.DotNetBar.ButtonItem)
        ButtonItem4 = value
    End Sub
    Friend Function GetCellPhone() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return CellPhone
    End Function
    Friend Sub SetCellPhone(ByVal value As DordeTia.Components.FunctionalityClass.MaskEdit)
        CellPhone = value
    End Sub
    Friend Function GetCheckBox1() As System.Windows.Forms.CheckBox
        ' GetCheckBox1 reads the PasswordChar field, which is the CheckBox declared earlier in the
        ' class.
        Return PasswordChar
    End Function
    Friend Sub SetCheckBox1(ByVal value As System.Windows.Forms.CheckBox)
        ' SetCheckBox1 replaces the CheckBox held in PasswordChar. Handlers written as Handles
        ' PasswordChar.SomeEvent follow the new box.
        PasswordChar = value
    End Sub
    Friend Function GetCloseButton() As System.Windows.Forms.Button
        Return CloseButton
    End Function
    Friend Sub SetCloseButton(ByVal value As System.Windows.Forms.Button)
        CloseButton = value
    End Sub
    Friend Function GetColumnHeader1() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader1
    End Function
    Friend Sub SetColumnHeader1(ByVal value As System.Windows.Forms.ColumnHeader)
        ' Replacing the field leaves the old ColumnHeader inside any ListView that already holds
        ' it, so the list's columns do not change.
        ColumnHeader1 = value
    End Sub
    Friend Function GetColumnHeader2() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader2
    End Function
    Friend Sub SetColumnHeader2(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader2 = value
    End Sub
    Friend Function GetColumnHeader3() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader3
    End Function
    Friend Sub SetColumnHeader3(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader3 = value
    End Sub
    Friend Function GetColumnHeader4() As System.Windows.Forms.ColumnHeader
        Return ColumnHeader4
    End Function
    Friend Sub SetColumnHeader4(ByVal value As System.Windows.Forms.ColumnHeader)
        ColumnHeader4 = value
    End Sub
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
    Friend Function GetComboBox1() As System.Windows.Forms.ComboBox
        ' GetComboBox1 returns the same ComboBox as GetStateCombo.
        Return ComboBox1
    End Function
    Friend Sub SetComboBox1(ByVal value As System.Windows.Forms.ComboBox)
        ComboBox1 = value
    End Sub
    Friend Function GetComboBox2() As System.Windows.Forms.ComboBox
        Return ComboBox2
    End Function
    Friend Sub SetComboBox2(ByVal value As System.Windows.Forms.ComboBox)
        ComboBox2 = value
    End Sub
    Friend Function GetComboBox3() As System.Windows.Forms.ComboBox
        Return ComboBox3
    End Function
    Friend Sub SetComboBox3(ByVal value As System.Windows.Forms.ComboBox)
        ' ComboBox3 to ComboBox8 come from the shared multi-name declaration, but their accessors
        ' behave exactly like the single-field pairs.
        ComboBox3 = value
    End Sub
    Friend Function GetComboBox4() As System.Windows.Forms.ComboBox
        Return ComboBox4
    End Function
    Friend Sub SetComboBox4(ByVal value As System.Windows.Forms.ComboBox)
        ComboBox4 = value
    End Sub
    Friend Function GetComboBox5() As System.Windows.Forms.ComboBox
        Return ComboBox5
    End Function
    Friend Sub SetComboBox5(ByVal value As System.Windows.Forms.ComboBox)
        ComboBox5 = value
    End Sub
    Friend Function GetComboBox6() As System.Windows.Forms.ComboBox
        Return ComboBox6
    End Function
    Friend Sub SetComboBox6(ByVal value As System.Windows.Forms.ComboBox)
        ComboBox6 = value
    End Sub
    Friend Function GetComboBox7() As System.Windows.Forms.ComboBox
        Return ComboBox7
    End Function
    Friend Sub SetComboBox7(ByVal value As System.Windows.Forms.ComboBox)
        ComboBox7 = value
    End Sub
    Friend Function GetComboBox8() As System.Windows.Forms.ComboBox
        Return ComboBox8
    End Function
    Friend Sub SetComboBox8(ByVal value As System.Windows.Forms.ComboBox)
        ComboBox8 = value
    End Sub
    Friend Function GetComboBox9() As System.Windows.Forms.ComboBox
        ' Number 9 maps to PropertyBox, so code that asks for ComboBox9 gets the PropertyBox
        ' control.
        Return PropertyBox
    End Function
    Friend Sub SetComboBox9(ByVal value As System.Windows.Forms.ComboBox)
        PropertyBox = value
    End Sub
    Friend Function GetComboBox10() As System.Windows.Forms.ComboBox
        Return UnitBox
    End Function
    Friend Sub SetComboBox10(ByVal value As System.Windows.Forms.ComboBox)
        ' After SetComboBox10 runs, GetJobsCombo and GetOccupantComboBox also return the new box,
        ' because all three read UnitBox.
        UnitBox = value
    End Sub
    Friend Function GetComboBox11() As System.Windows.Forms.ComboBox
        Return LeaseTerm
    End Function
    Friend Sub SetComboBox11(ByVal value As System.Windows.Forms.ComboBox)
        ' Number 11 maps to LeaseTerm.
        LeaseTerm = value
    End Sub
    Friend Function GetComboBox12() As System.Windows.Forms.ComboBox
        ' ComboBox12 is also returned by GetJobIdsCombo and GetOccupantIdComboBox.
        Return ComboBox12
    End Function
    Friend Sub SetComboBox12(ByVal value As System.Windows.Forms.ComboBox)
        ' After this setter runs, GetJobIdsCombo and GetOccupantIdComboBox see the new combo as
        ' well.
        ComboBox12 = value
    End Sub
    Friend Function GetComboBox13() As System.Windows.Forms.ComboBox
        Return ComboBox13
    End Function
    Friend Sub SetComboBox13(ByVal value As System.Windows.Forms.ComboBox)
        ComboBox13 = value
    End Sub
    Friend Function GetDateTimePicker1() As System.Windows.Forms.DateTimePicker
        Return DateTimePicker1
    End Function
    Friend Sub SetDateTimePicker1(ByVal value As System.Windows.Forms.DateTimePicker)
        DateTimePicker1 = value
    End Sub
    Friend Function GetDateTimePicker2() As System.Windows.Forms.DateTimePicker
        Return DateTimePicker2
    End Function
    Friend Sub SetDateTimePicker2(ByVal value As System.Windows.Forms.DateTimePicker)
        DateTimePicker2 = value
    End Sub
    Friend Function GetDateTimePicker3() As System.Windows.Forms.DateTimePicker
        ' Number 3 is MoveOut and number 4 is MoveIn, so swapping these two calls would swap the
        ' move dates.
        Return MoveOut
    End Function
    Friend Sub SetDateTimePicker3(ByVal value As System.Windows.Forms.DateTimePicker)
        MoveOut = value
    End Sub
    Friend Function GetDateTimePicker4() As System.Windows.Forms.DateTimePicker
        Return MoveIn
    End Function
    Friend Sub SetDateTimePicker4(ByVal value As System.Windows.Forms.DateTimePicker)
        MoveIn = value
    End Sub
    Friend Function GetDateTimePicker5() As System.Windows.Forms.DateTimePicker
        ' Number 5 is LeaseSigned.
        Return LeaseSigned
    End Function
    Friend Sub SetDateTimePicker5(ByVal value As System.Windows.Forms.DateTimePicker)
        LeaseSigned = value
    End Sub
    Friend Function GetEmpState() As System.Windows.Forms.ComboBox
        Return EmpState
    End Function
    Friend Sub SetEmpState(ByVal value As System.Windows.Forms.ComboBox)
        ' Because GetStateCodes reads EmpState, SetEmpState also changes what GetStateCodes
        ' returns.
        EmpState = value
    End Sub
    Friend Function GetEmpWorkPhone() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return EmpWorkPhone
    End Function
    Friend Sub SetEmpWorkPhone(ByVal value As DordeTia.Components.FunctionalityClass.MaskEdit)
        EmpWorkPhone = value
    End Sub
    Friend Function GetGradientLabel1() As DordeTia.Components.AppearanceClass.GradientLabel
        Return PaneCaption2
    End Function
    Friend Sub SetGradientLabel1(ByVal value As DordeTia.Components.AppearanceClass.GradientLabel)
        PaneCaption2 = value
    End Sub
    Friend Function GetHomePhone() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return HomePhone
    End Function
    Friend Sub SetHomePhone(ByVal value As DordeTia.Components.FunctionalityClass.MaskEdit)
        HomePhone = value
    End Sub
    Friend Function GetLabel1() As System.Windows.Forms.Label
        Return Label1
    End Function
    Friend Sub SetLabel1(ByVal value As System.Windows.Forms.Label)
        Label1 = value
    End Sub
    Friend Function GetLabel2() As System.Windows.Forms.Label
        Return _rentLabel2
    End Function
    Friend Sub SetLabel2(ByVal value As System.Windows.Forms.Label)
        ' This writes a Private field that is not WithEvents, so no event handlers move with the
        ' new label.
        _rentLabel2 = value
    End Sub
    Friend Function GetLabel3() As System.Windows.Forms.Label
        ' GetLabel3 returns _rentLabel3, not the Label3 field, so the two names reach different
        ' controls. The same split applies to Label4 and to Label6 through Label10.
        Return _rentLabel3
    End Function
    Friend Sub SetLabel3(ByVal value As System.Windows.Forms.Label)
        _rentLabel3 = value
    End Sub
    Friend Function GetLabel4() As System.Windows.Forms.Label
        Return _rentLabel4
    End Function
    Friend Sub SetLabel4(ByVal value As System.Windows.Forms.Label)
        _rentLabel4 = value
    End Sub
    Friend Function GetLabel5() As System.Windows.Forms.Label
        Return _rentLabel5
    End Function
    Friend Sub SetLabel5(ByVal value As System.Windows.Forms.Label)
        _rentLabel5 = value
    End Sub
    Friend Function GetLabel6() As System.Windows.Forms.Label
        Return _rentLabel6
    End Function
    Friend Sub SetLabel6(ByVal value As System.Windows.Forms.Label)
        _rentLabel6 = value
    End Sub
    Friend Function GetLabel7() As System.Windows.Forms.Label
        Return _rentLabel7
    End Function
    Friend Sub SetLabel7(ByVal value As System.Windows.Forms.Label)
        _rentLabel7 = value
    End Sub
    Friend Function GetLabel8() As System.Windows.Forms.Label
        Return _rentLabel8
    End Function
    Friend Sub SetLabel8(ByVal value As System.Windows.Forms.Label)
        _rentLabel8 = value
    End Sub
    Friend Function GetLabel9() As System.Windows.Forms.Label
        Return _rentLabel9
    End Function
    Friend Sub SetLabel9(ByVal value As System.Windows.Forms.Label)
        _rentLabel9 = value
    End Sub
    Friend Function GetLabel10() As System.Windows.Forms.Label
        Return _rentLabel10
    End Function
    Friend Sub SetLabel10(ByVal value As System.Windows.Forms.Label)
        _rentLabel10 = value
    End Sub
    Friend Function GetLabel11() As System.Windows.Forms.Label
        ' From number 11 onward the label accessors use fields of the same name again: Label11 and
        ' Label12.
        Return Label11
    End Function
    Friend Sub SetLabel11(ByVal value As System.Windows.Forms.Label)
        Label11 = value
    End Sub
    Friend Function GetLabel12() As System.Windows.Forms.Label
        Return Label12
    End Function
    Friend Sub SetLabel12(ByVal value As System.Windows.Forms.Label)
        Label12 = value
    End Sub
    Friend Function GetLinkLabel1() As System.Windows.Forms.LinkLabel
        Return LinkLabel1
    End Function
    Friend Sub SetLinkLabel1(ByVal value As System.Windows.Forms.LinkLabel)
        LinkLabel1 = value
    End Sub
    Friend Function GetListView1() As System.Windows.Forms.ListView
        ' GetBillingHistoryList reads the same ListView1 field.
        Return ListView1
    End Function
    Friend Sub SetListView1(ByVal value As System.Windows.Forms.ListView)
        ListView1 = value
    End Sub
    Friend Function GetListView2() As System.Windows.Forms.ListView
        Return ListView2
    End Function
    Friend Sub SetListView2(ByVal value As System.Windows.Forms.ListView)
        ListView2 = value
    End Sub
    Friend Function GetPanel1() As System.Windows.Forms.Panel
        ' Number 1 maps to Panel5, number 2 to Panel7 and number 3 to Panel6. Code that needs the
        ' Panel1, Panel2 or Panel3 fields themselves must use those fields directly.
        Return Panel5
    End Function
    Friend Sub SetPanel1(ByVal value As System.Windows.Forms.Panel)
        Panel5 = value
    End Sub
    Friend Function GetPanel2() As System.Windows.Forms.Panel
        Return Panel7
    End Function
    Friend Sub SetPanel2(ByVal value As System.Windows.Forms.Panel)
        Panel7 = value
    End Sub
    Friend Function GetPanel3() As System.Windows.Forms.Panel
        Return Panel6
    End Function
    Friend Sub SetPanel3(ByVal value As System.Windows.Forms.Panel)
        Panel6 = value
    End Sub
    Friend Function GetSaveButton() As System.Windows.Forms.Button
        Return SaveButton
    End Function
    Friend Sub SetSaveButton(ByVal value As System.Windows.Forms.Button)
        SaveButton = value
    End Sub
    Friend Function GetSsn() As DordeTia.Components.FunctionalityClass.MaskEdit
        Return SSN
    End Function
    Friend Sub SetSsn(ByVal value As DordeTia.Components.FunctionalityClass.MaskEdit)
        SSN = value
    End Sub
    Friend Function GetTabControl1() As System.Windows.Forms.TabControl
        Return TabControl1
    End Function
    Friend Sub SetTabControl1(ByVal value As System.Windows.Forms.TabControl)
        TabControl1 = value
    End Sub
    Friend Function GetTabItem1() As DevComponents.DotNetBar.TabItem
        ' TabItem1 to TabItem4 are DotNetBar tab items. Their pairs are separate from the TabPage
        ' pairs further down.
        Return TabItem1
    End Function
    Friend Sub SetTabItem1(ByVal value As DevComponents.DotNetBar.TabItem)
        TabItem1 = value
    End Sub
    Friend Function GetTabItem2() As DevComponents.DotNetBar.TabItem
        Return TabItem2
    End Function
    Friend Sub SetTabItem2(ByVal value As DevComponents.DotNetBar.TabItem)
        TabItem2 = value
    End Sub
    Friend Function GetTabItem3() As DevComponents.DotNetBar.TabItem
        Return TabItem3
    End Function
    Friend Sub SetTabItem3(ByVal value As DevComponents.DotNetBar.TabItem)
        TabItem3 = value
    End Sub
    Friend Function GetTabItem4() As DevComponents.DotNetBar.TabItem
        Return TabItem4
    End Function
    Friend Sub SetTabItem4(ByVal value As DevComponents.DotNetBar.TabItem)
        TabItem4 = value
    End Sub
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
    Friend Function GetTabPage5() As System.Windows.Forms.TabPage
        Return TabPage5
    End Function
    Friend Sub SetTabPage5(ByVal value As System.Windows.Forms.TabPage)
        TabPage5 = value
    End Sub
    Friend Function GetTabPage6() As System.Windows.Forms.TabPage
        Return TabPage6
    End Function
    Friend Sub SetTabPage6(ByVal value As System.Windows.Forms.TabPage)
        TabPage6 = value
    End Sub
    Friend Function GetTextBox1() As System.Windows.Forms.TextBox
        Return TextBox1
    End Function
    Friend Sub SetTextBox1(ByVal value As System.Windows.Forms.TextBox)
        TextBox1 = value
    End Sub
    Friend Function GetTextBox2() As System.Windows.Forms.TextBox
        Return TextBox2
    End Function
    Friend Sub SetTextBox2(ByVal value As System.Windows.Forms.TextBox)
        TextBox2 = value
    End Sub
    ' Read-only: the lists and boxes the code reads under these names.
    Friend Function GetBillingHistoryList() As System.Windows.Forms.ListView
        ' This read-only getter has no setter. Only SetListView1, or assigning ListView1 directly,
        ' changes what it returns.
        Return ListView1
    End Function
    Friend Function GetIdNumber() As DordeTia.Components.FunctionalityClass.MaskEdit
        ' GetIdNumber returns CellPhone, the same MaskEdit that GetCellPhone returns.
        Return CellPhone
    End Function
    Friend Function GetJobIdsCombo() As System.Windows.Forms.ComboBox
        Return ComboBox12
    End Function
    Friend Function GetJobTitleCombo() As System.Windows.Forms.ComboBox
        ' This is the only accessor that reaches Employ.
        Return Employ
    End Function
    Friend Function GetJobsCombo() As System.Windows.Forms.ComboBox
        ' GetJobsCombo and GetOccupantComboBox both return UnitBox, the same control as
        ' GetComboBox10.
        Return UnitBox
    End Function
    Friend Function GetOccupantComboBox() As System.Windows.Forms.ComboBox
        Return UnitBox
    End Function
    Friend Function GetOccupantIdComboBox() As System.Windows.Forms.ComboBox
        ' GetOccupantIdComboBox and GetJobIdsCombo both return ComboBox12, the same control as
        ' GetComboBox12.
        Return ComboBox12
    End Function
    Friend Function GetStateCodes() As System.Windows.Forms.ComboBox
        ' GetStateCodes returns EmpState, while GetStateCombo below returns ComboBox1, so the two
        ' state getters reach different controls.
        Return EmpState
    End Function
    Friend Function GetStateCombo() As System.Windows.Forms.ComboBox
        ' GetStateCombo returns ComboBox1, the same control as GetComboBox1. Neither state getter
        ' reaches AltState.
        Return ComboBox1
    End Function

End Class
