' Provides a TextBox that limits which keys are accepted and reformats its text according to a
' chosen mask kind, such as currency, date, phone or SSN. MaskType picks the kind and stores its
' number in tmpMask. In design mode, setting MaskType also fills MaskFormat and MaxLength through
' setMask. At runtime, OnEnter strips separators so raw digits are edited, OnKeyPress rejects keys
' the kind does not allow, and OnLeave parses the text, applies MaskFormat and reports problems
' through ErrProv. setText applies the same formatting to a value assigned from code, and each of
' these steps exits early when UseValidation is False.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Security.Cryptography

Namespace FunctionalityClass

    ''' <summary>
    ''' LicenseProvider makes LicenseManager.Validate in the constructor ask
    ''' ManifestLicenseProvider, whose GetLicense returns a ManifestLicense for any type;
    ''' ToolboxBitmap reuses the TextBox toolbox image.
    ''' </summary>
    <LicenseProvider(GetType(ManifestLicenseProvider)), ToolboxBitmap(GetType(TextBox))> _
    Public Class MaskEdit
        Inherits System.Windows.Forms.TextBox

        ''' <summary>
        ''' Holds the selected MaskedTypes member as its number in text form, for example "6" for
        ''' Phone; it is Nothing until MaskType is set.
        ''' </summary>
        Private tmpMask As String
        Private tmpText As String
        ''' <summary>
        ''' Holds the .NET format string that Format applies, not a mask kind; MaskFormat reads and
        ''' writes it.
        ''' </summary>
        Private _maskType As String

        ''' <summary>
        ''' tmpMask holds a member's number as text; the Select Case blocks below compare it with
        ''' these members by number.
        ''' </summary>
        Enum MaskedTypes
            Currency = 0
            Digit = 1
            EIN = 2
            MaskDt = 3
            Number = 4
            Percent = 5
            Phone = 6
            SSN = 7
            ZipCode = 8
            ZipPlus4 = 9
            ' Names the program's designers use: each shares the mask of the member it names.
            Numeric = Number
            [Integer] = Digit
            Telephone = Phone
            doubleNbs = Currency
            ' No built-in mask: no Case below matches, so the text is kept as typed.
            None = 10
            Normal = 11
            Custom = 12
        End Enum

        ''' <summary>
        ''' Receives the license from validation; it stays Nothing if Validate throws, because the
        ''' exception is swallowed and construction goes on.
        ''' </summary>
        Private licenseCheck As License = Nothing
        Public Sub New()
            MyBase.New()

            'This call is required by the Windows Form Designer.
            InitializeComponent()

            Try
                licenseCheck = LicenseManager.Validate(GetType(MaskEdit), Me)
            Catch
            End Try

            'Add any initialization after the InitializeComponent() call
        End Sub

        <Category("Format"), _
        Description("The type of format of the mask that will be used to display the text in the control.")> _
        Public Property MaskType() As MaskedTypes
            Get
                ' The stored number text is converted back to the enum, so "6" reads back as
                ' Phone.
                Return tmpMask
            End Get
            Set(ByVal Value As MaskedTypes)
                ' tmpMask keeps the mask type's number as a string.
                tmpMask = Value
                ' MaskFormat and MaxLength are derived only while hosted in a designer, so they
                ' reach runtime through the designer's serialized values; setting MaskType from
                ' running code leaves both as they were.
                If Me.DesignMode = True Then
                    setMask()
                    Me.Invalidate()
                End If
            End Set
        End Property

        ''' <summary>
        ''' Defaults to True; when False, every mask step in this class returns before touching
        ''' Text, MaskFormat or MaxLength.
        ''' </summary>
        Private _usevalidation As Boolean = True

        <Category("Behavior"), _
        Description("Whether or not the contol will validate the characters the use is entering into the control.")> _
        Public Property UseValidation() As Boolean
            Get
                Return _usevalidation
            End Get
            Set(ByVal value As Boolean)

                _usevalidation = value

            End Set
        End Property

        <Category("Format"), _
        Description("The format of the mask that will be used to display the text in the control.")> _
        Public Property MaskFormat() As String
            Get
                Return _maskType
            End Get
            Set(ByVal Value As String)
                _maskType = Value
                ' This only repaints; the current Text keeps its old formatting until setText or
                ' OnLeave applies the new format.
                Me.Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Maps the mask kind to a format string and a MaxLength; mask kinds with no Case, such as
        ''' None, Normal or Custom, leave both unchanged.
        ''' </summary>
        Private Sub setMask()
            'sets the maxlength
            Try
                If _usevalidation = False Then
                    Exit Sub
                End If

                ' The text in tmpMask is compared numerically with each enum member, so aliases
                ' such as Telephone match the Phone case.
                Select Case tmpMask
                    Case MaskedTypes.Currency
                        MaskFormat = "###,###,##0.00"
                        Me.MaxLength = 15
                    Case MaskedTypes.Percent
                        MaskFormat = "#0.00"
                        Me.MaxLength = 4
                    Case MaskedTypes.MaskDt
                        MaskFormat = "MM/dd/yyyy"
                        ' Eight characters fit the mmddyyyy digits left after OnEnter removes the
                        ' slashes; OnLeave also accepts six.
                        Me.MaxLength = 8
                    Case MaskedTypes.EIN
                        MaskFormat = "00-0000000"
                        Me.MaxLength = 9
                    Case MaskedTypes.Phone
                        MaskFormat = "(000)000-0000"
                        ' Ten matches the digit count left after OnEnter strips the brackets, dash
                        ' and space, and the length OnLeave requires.
                        Me.MaxLength = 10
                    Case MaskedTypes.SSN
                        MaskFormat = "000-00-0000"
                        Me.MaxLength = 9
                    Case MaskedTypes.Digit, MaskedTypes.Number
                        MaskFormat = "###,###,###,###"
                        Me.MaxLength = 15
                    Case MaskedTypes.ZipCode
                        MaskFormat = "00000"
                        Me.MaxLength = 5
                    Case MaskedTypes.ZipPlus4
                        MaskFormat = "00000-0000"
                        Me.MaxLength = 9

                End Select

                _maskType = MaskFormat

            Catch ex As Exception

            End Try

        End Sub

        ''' <summary>
        ''' Formats a value assigned from code the way OnLeave formats typed text. A value that CDec
        ''' cannot parse leaves dVal at 0 under Resume Next, so numeric kinds then show a formatted
        ''' zero. When UseValidation is False, Text is not assigned at all.
        ''' </summary>
        Public Sub setText(ByVal Value As String)
            On Error Resume Next
            Dim dVal As Decimal

            If _usevalidation = False Then
                Exit Sub
            End If
            Select Case tmpMask
                Case MaskedTypes.Currency
                    Value = Replace(Value, "$", "")
                    Value = Replace(Value, ",", "")
                    ' Empty input becomes 0, so a cleared currency field shows "0.00" rather than
                    ' staying blank.
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    ' Example: "$1,234.5" becomes "1234.5", then 1234.5, then "1,234.50".
                    Value = Format(dVal, MaskFormat)
                Case MaskedTypes.Percent
                    Value = Replace(Value, ",", "")
                    Value = Replace(Value, "%", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    Value = Format(dVal, MaskFormat)
                Case MaskedTypes.MaskDt
                    If IsDate(Value) Then
                        Value = Format(CDate(Value), MaskFormat)
                    End If
                Case MaskedTypes.EIN
                    Value = Replace(Value, "-", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    ' The mask is applied only to exactly nine digits; any other length is written
                    ' back with its dashes removed but not reformatted.
                    If Len(Value) = 9 Then
                        Value = Format(dVal, MaskFormat)
                    End If
                Case MaskedTypes.Phone
                    Value = Replace(Value, "(", "")
                    Value = Replace(Value, ")", "")
                    Value = Replace(Value, "-", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    If Len(Value) = 10 Then
                        Value = Format(dVal, MaskFormat)
                    End If
                Case MaskedTypes.SSN
                    Value = Replace(Value, "-", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    If Len(Value) = 9 Then
                        Value = Format(dVal, MaskFormat)
                    End If
                Case MaskedTypes.Digit, MaskedTypes.Number
                    Value = Replace(Value, ",", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    Value = Format(dVal, MaskFormat)
                Case MaskedTypes.ZipCode
                    Value = Replace(Value, ",", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    ' The 0 placeholders restore leading zeros lost by the numeric conversion:
                    ' "02134" becomes 2134 and then "02134" again.
                    Value = Format(dVal, MaskFormat)
                Case MaskedTypes.ZipPlus4
                    Value = Replace(Value, ",", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    Value = Format(dVal, MaskFormat)

            End Select

            ' Kinds without a Case here, such as None or Custom, reach this line with Value
            ' unchanged.
            Me.Text = Value

        End Sub

        ''' <summary>
        ''' Marks every key-up as handled and does not call MyBase.OnKeyUp, so KeyUp handlers
        ''' attached to this control are not raised.
        ''' </summary>
        Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
            Try
                e.Handled = True
            Catch ex As Exception
            End Try

        End Sub

        ''' <summary>
        ''' Setting e.Handled to True stops the TextBox from inserting the character.
        ''' MyBase.OnKeyPress is never called, so KeyPress handlers attached to this control are not
        ''' raised. The previous error message is cleared on every key before the new key is
        ''' checked.
        ''' </summary>
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            Dim lCursor As Int32
            lCursor = SelectionStart
            On Error Resume Next
            ErrProv.SetError(Me, "")
            If _usevalidation = False Then
                Exit Sub
            End If
            Select Case tmpMask

                Case MaskedTypes.Currency, MaskedTypes.Percent, MaskedTypes.Digit, MaskedTypes.Number
                    Select Case e.KeyChar
                        Case "."
                        Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                        Case Chr(Keys.Delete), Chr(Keys.Back)
                        Case Else
                            e.Handled = True
                            ' An invalid key pressed into an empty box is still rejected, but no
                            ' error message is shown.
                            If Me.Text <> "" Then
                                ErrProv.SetError(Me, "An invalid character was pressed.")
                            End If

                    End Select
                Case MaskedTypes.MaskDt
                    Select Case e.KeyChar
                        Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                        ' The date kind accepts "." besides digits and Backspace, while Delete is
                        ' listed only for the numeric kinds above.
                        Case Chr(Keys.Back), "."
                        Case Else
                            e.Handled = True
                            If Me.Text <> "" Then
                                ErrProv.SetError(Me, "An invalid character was pressed.")
                            End If
                    End Select

                Case MaskedTypes.EIN, MaskedTypes.Phone, MaskedTypes.SSN, MaskedTypes.ZipCode, MaskedTypes.ZipPlus4
                    Select Case e.KeyChar
                        Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                        ' "." is not accepted here, since these masks have no decimal part.
                        Case Chr(Keys.Back)
                        Case Else
                            e.Handled = True
                            If Me.Text <> "" Then
                                ErrProv.SetError(Me, "An invalid character was pressed.")
                            End If
                    End Select
            End Select

        End Sub

        ''' <summary>
        ''' Removes display separators on entry so the user edits bare digits that fit MaxLength.
        ''' The currency, percent, digit and number kinds keep their commas, and the base OnEnter is
        ''' not called.
        ''' </summary>
        Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
            On Error Resume Next

            If _usevalidation = False Then
                Exit Sub
            End If
            Select Case tmpMask

                Case MaskedTypes.Currency
                Case MaskedTypes.Percent
                Case MaskedTypes.MaskDt
                    Me.Text = Replace(Me.Text, "/", "")
                Case MaskedTypes.EIN
                    Me.Text = Replace(Me.Text, "-", "")
                Case MaskedTypes.Phone
                    ' The space of a "(000) 000-0000" format goes too.
                    Me.Text = Replace(Me.Text, " ", "")
                    Me.Text = Replace(Me.Text, "-", "")
                    Me.Text = Replace(Me.Text, "(", "")
                    Me.Text = Replace(Me.Text, ")", "")
                ' ZipCode and ZipPlus4 share this branch so their dash is removed as well.
                Case MaskedTypes.SSN, MaskedTypes.ZipCode, MaskedTypes.ZipPlus4
                    Me.Text = Replace(Me.Text, "-", "")
                Case MaskedTypes.Digit
                Case MaskedTypes.Number
            End Select

        End Sub

        ''' <summary>
        ''' The base is called first, so Leave handlers run before the text is reformatted. The
        ''' whole text is then parsed as a decimal; a parse failure is caught by Resume Next and
        ''' recorded in bParsed through Err.Number.
        ''' </summary>
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            On Error Resume Next
            Dim dVal As Decimal
            Dim strDate As String
            Dim bParsed As Boolean = True
            If Me.Text = "" Then
                dVal = 0
            Else
                dVal = CDec(Me.Text)
                bParsed = (Err.Number = 0)
            End If

            ' A stale message is cleared before validation, including when UseValidation is False.
            ErrProv.SetError(Me, "")
            If _usevalidation = False Then
                Exit Sub
            End If
            ' A formatted date such as "mm/dd/yyyy" never parses as a number, so the date kind is
            ' exempt from this check and is validated below instead.
            If Not bParsed AndAlso tmpMask <> MaskedTypes.MaskDt Then
                ErrProv.SetError(Me, "Please enter in a valid number.")
                Exit Sub
            End If

            Select Case tmpMask

                Case MaskedTypes.Currency
                    Me.Text = Format(dVal, MaskFormat)
                Case MaskedTypes.ZipCode
                    Me.Text = Format(dVal, MaskFormat)
                Case MaskedTypes.ZipPlus4
                    Me.Text = Format(dVal, MaskFormat)
                Case MaskedTypes.Percent
                    Me.Text = Format(dVal, MaskFormat)
                Case MaskedTypes.MaskDt
                    ' Six digits mmddyy become "mm/dd/yy" and eight digits become "mm/dd/yyyy".
                    ' IsDate and CDate then interpret the result, and Format rewrites it with a
                    ' four-digit year.
                    If Len(Me.Text) = 6 Then
                        strDate = Mid(Me.Text, 1, 2) + "/" + Mid(Me.Text, 3, 2) + "/" + Mid(Me.Text, 5, 2)
                    ElseIf Len(Me.Text) = 8 Then
                        strDate = Mid(Me.Text, 1, 2) + "/" + Mid(Me.Text, 3, 2) + "/" + Mid(Me.Text, 5, 4)
                    ElseIf Len(Me.Text) = 0 Then
                        Exit Sub
                    Else
                        ErrProv.SetError(Me, "Enter in a valid date in the format of mm/dd/yy or mm/dd/yyyy.")
                        Exit Sub
                    End If
                    If IsDate(strDate) Then
                        Me.Text = Format(CDate(strDate), MaskFormat)
                    Else
                        ErrProv.SetError(Me, "Please enter in a valid date.")
                    End If
                Case MaskedTypes.EIN
                    ' Nine digits are required. For example, "012345678" gives dVal 12345678, and
                    ' "00-0000000" restores the zero to give "01-2345678". An empty box is left
                    ' blank without a message.
                    If Len(Me.Text) = 9 Then

                        Me.Text = Format(dVal, MaskFormat)
                    ElseIf Len(Me.Text) = 0 Then
                        Exit Sub
                    Else
                        ErrProv.SetError(Me, "Enter in a valid EIN number in the format " + MaskFormat + ".")
                    End If
                Case MaskedTypes.Phone
                    ' Ten digits are required, and the mask inserts brackets and a dash, so
                    ' "2125550100" becomes "(212)555-0100".
                    If Len(Me.Text) = 10 Then
                        Me.Text = Format(dVal, MaskFormat)
                    ElseIf Len(Me.Text) = 0 Then
                        Exit Sub
                    Else
                        ErrProv.SetError(Me, "Enter in a valid phone number in the format " + MaskFormat + ".")
                    End If
                Case MaskedTypes.SSN
                    If Len(Me.Text) = 9 Then

                        Me.Text = Format(dVal, MaskFormat)
                    ElseIf Len(Me.Text) = 0 Then
                        Exit Sub
                    Else
                        ErrProv.SetError(Me, "Enter in a valid SSN number in the format " + MaskFormat + ".")
                    End If
                Case MaskedTypes.Digit, MaskedTypes.Number
                    Me.Text = Format(dVal, MaskFormat)

            End Select

        End Sub

        ''' <summary>
        ''' Forces the normal window background whether the control becomes enabled or disabled. The
        ''' base is not called, so EnabledChanged handlers attached to this control are not raised.
        ''' </summary>
        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            Try
                Me.BackColor = SystemColors.Window
            Catch ex As Exception
            End Try
        End Sub

    End Class

End Namespace
