Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Security.Cryptography

Namespace FunctionalityClass

    <LicenseProvider(GetType(ManifestLicenseProvider)), ToolboxBitmap(GetType(TextBox))> _
    Public Class MaskEdit
        Inherits System.Windows.Forms.TextBox

        Private tmpMask As String
        Private tmpText As String
        Private _maskType As String

        ''' <summary>
        ''' The Select Case blocks below test tmpMask against these numbers, so renumbering a member
        ''' changes which mask it gets.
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

        Private licenseCheck As License = Nothing
        Public Sub New()
            MyBase.New()

            'This call is required by the Windows Form Designer.
            InitializeComponent()

            ' If validation throws, licenseCheck stays Nothing and the control is still built.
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
                Return tmpMask
            End Get
            Set(ByVal Value As MaskedTypes)
                ' tmpMask keeps the mask type as a string; the numeric Case labels below depend on
                ' that.
                tmpMask = Value
                ' Format and MaxLength are only filled in at design time; at run time MaskFormat
                ' keeps whatever value it was given.
                If Me.DesignMode = True Then
                    setMask()
                    Me.Invalidate()
                End If
            End Set
        End Property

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
                ' Existing text is not reformatted here; the new format applies at the next
                ' setText or OnLeave.
                Me.Invalidate()
            End Set
        End Property

        Private Sub setMask()
            'sets the maxlength
            Try
                ' With validation off, MaskFormat and MaxLength are left as they are.
                If _usevalidation = False Then
                    Exit Sub
                End If

                Select Case tmpMask
                    Case 0
                        MaskFormat = "###,###,##0.00"
                        ' MaxLength counts the raw characters typed after OnEnter strips
                        ' separators, e.g. 10 phone digits that display as the 13 characters
                        ' "(555)123-4567". Text assigned in code is not limited by it.
                        Me.MaxLength = 15
                    Case 5
                        MaskFormat = "#0.00"
                        Me.MaxLength = 4
                    Case 3
                        MaskFormat = "MM/dd/yyyy"
                        ' Eight digits for MMddyyyy, typed without slashes.
                        Me.MaxLength = 8
                    Case 2
                        MaskFormat = "00-0000000"
                        Me.MaxLength = 9
                    Case 6
                        MaskFormat = "(000)000-0000"
                        Me.MaxLength = 10
                    Case 7
                        MaskFormat = "000-00-0000"
                        Me.MaxLength = 9
                    Case 1, 4
                        MaskFormat = "###,###,###,###"
                        Me.MaxLength = 15
                    Case 8
                        MaskFormat = "00000"
                        Me.MaxLength = 5
                    Case 9
                        MaskFormat = "00000-0000"
                        Me.MaxLength = 9

                End Select

                _maskType = MaskFormat

            Catch ex As Exception

            End Try

        End Sub

        Public Sub setText(ByVal Value As String)
            ' If CDec fails, dVal stays 0 and the value is formatted as zero, so "abc" under
            ' currency becomes "0.00".
            On Error Resume Next
            Dim dVal As Decimal

            ' With validation off, Text is not assigned at all.
            If _usevalidation = False Then
                Exit Sub
            End If
            Select Case tmpMask
                Case 0 'currency
                    Value = Replace(Value, "$", "")
                    Value = Replace(Value, ",", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    ' "$1,234.5" becomes 1234.5 and then "1,234.50", using the current culture's
                    ' separators.
                    Value = Format(dVal, MaskFormat)
                Case 5 'percent
                    Value = Replace(Value, ",", "")
                    Value = Replace(Value, "%", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    Value = Format(dVal, MaskFormat)
                Case 3 'mask date
                    If IsDate(Value) Then
                        Value = Format(CDate(Value), MaskFormat)
                    End If
                Case 2 'ein
                    Value = Replace(Value, "-", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    ' Only an exact nine-digit value is masked, and the 0 placeholders keep
                    ' leading zeros: "012345678" becomes "01-2345678". Any other length is stored
                    ' with the dashes removed.
                    If Len(Value) = 9 Then
                        Value = Format(dVal, MaskFormat)
                    End If
                Case 6 'phone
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
                Case 7 'ssn
                    Value = Replace(Value, "-", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    If Len(Value) = 9 Then
                        Value = Format(dVal, MaskFormat)
                    End If
                Case 1, 4 'digit and number
                    Value = Replace(Value, ",", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    Value = Format(dVal, MaskFormat)
                Case 8 'zip
                    Value = Replace(Value, ",", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    Value = Format(dVal, MaskFormat)
                Case 9 'zip plus4
                    Value = Replace(Value, ",", "")
                    If Value = "" Then
                        dVal = 0
                    Else
                        dVal = CDec(Value)
                    End If
                    Value = Format(dVal, MaskFormat)

            End Select

            Me.Text = Value

        End Sub

        Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
            Try
                ' MyBase.OnKeyUp is not called, so KeyUp handlers on this control are not raised.
                e.Handled = True
            Catch ex As Exception
            End Try

        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            Dim lCursor As Int32
            lCursor = SelectionStart
            On Error Resume Next
            ' Any earlier hint is cleared on every keystroke, before the character is checked.
            ErrProv.SetError(Me, "")
            If _usevalidation = False Then
                Exit Sub
            End If
            Select Case tmpMask

                Case 0, 5, 1, 4 'currency, percent, digit, number
                    ' Only digits, "." and the listed control keys get through; "-", "," and "$"
                    ' are swallowed, so a negative amount cannot be typed.
                    Select Case e.KeyChar
                        Case "."
                        Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                        Case Chr(Keys.Delete), Chr(Keys.Back)
                        Case Else
                            e.Handled = True
                            ' An invalid key in an empty box is dropped without showing a hint.
                            If Me.Text <> "" Then
                                ErrProv.SetError(Me, "An invalid character was pressed.")
                            End If

                    End Select
                Case 3 'mask date
                    Select Case e.KeyChar
                        Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                        Case Chr(Keys.Back), "."
                        Case Else
                            e.Handled = True
                            If Me.Text <> "" Then
                                ErrProv.SetError(Me, "An invalid character was pressed.")
                            End If
                    End Select

                Case 2, 6, 7, 8, 9 'ein, phone, ssn, zip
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

        Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
            On Error Resume Next

            If _usevalidation = False Then
                Exit Sub
            End If
            Select Case tmpMask

                Case 0 'currency
                Case 5 'percent
                Case 3 'mask date
                    ' Separators are removed on entry, so the user edits raw digits that fit
                    ' MaxLength and OnLeave can test their length.
                    Me.Text = Replace(Me.Text, "/", "")
                Case 2 'ein
                    Me.Text = Replace(Me.Text, "-", "")
                Case 6 'phone
                    ' The space of a "(000) 000-0000" format goes too.
                    Me.Text = Replace(Me.Text, " ", "")
                    Me.Text = Replace(Me.Text, "-", "")
                    Me.Text = Replace(Me.Text, "(", "")
                    Me.Text = Replace(Me.Text, ")", "")
                ' ZipCode and ZipPlus4 share this branch so their dash is removed as well.
                Case 7, 8, 9 'ssn
                    Me.Text = Replace(Me.Text, "-", "")
                Case 1 'number
                Case 4
            End Select

        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            On Error Resume Next
            Dim dVal As Decimal
            Dim strDate As String
            Dim bParsed As Boolean = True
            ' This parse runs for every mask, dates included. Under On Error Resume Next, text
            ' that is not a number leaves dVal at 0, which the date branch never uses.
            If Me.Text = "" Then
                dVal = 0
            Else
                dVal = CDec(Me.Text)
                bParsed = (Err.Number = 0)
            End If

            ' The hint is cleared before the validation check, so it also goes away while
            ' validation is off.
            ErrProv.SetError(Me, "")
            If _usevalidation = False Then
                Exit Sub
            End If
            If Not bParsed AndAlso tmpMask <> MaskedTypes.MaskDt Then
                ErrProv.SetError(Me, "Please enter in a valid number.")
                Exit Sub
            End If

            Select Case tmpMask

                Case 0 'currency
                    ' An empty currency box becomes "0.00" when focus leaves.
                    Me.Text = Format(dVal, MaskFormat)
                Case 8
                    Me.Text = Format(dVal, MaskFormat)
                Case 9
                    Me.Text = Format(dVal, MaskFormat)
                Case 5 'percent
                    Me.Text = Format(dVal, MaskFormat)
                Case 3 'mask date
                    ' Six digits are read as mm dd yy and eight as mm dd yyyy, e.g. "01022024"
                    ' becomes "01/02/2024"; IsDate and CDate then parse that string with the
                    ' current culture.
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
                Case 2 'ein
                    ' The length is checked on the raw text, so any leftover separator makes it
                    ' fail. On success dVal is formatted back with leading zeros.
                    If Len(Me.Text) = 9 Then

                        Me.Text = Format(dVal, MaskFormat)
                    ElseIf Len(Me.Text) = 0 Then
                        Exit Sub
                    Else
                        ErrProv.SetError(Me, "Enter in a valid EIN number in the format " + MaskFormat + ".")
                    End If
                Case 6 'phone
                    If Len(Me.Text) = 10 Then
                        Me.Text = Format(dVal, MaskFormat)
                    ElseIf Len(Me.Text) = 0 Then
                        Exit Sub
                    Else
                        ErrProv.SetError(Me, "Enter in a valid phone number in the format " + MaskFormat + ".")
                    End If
                Case 7 'ssn
                    If Len(Me.Text) = 9 Then

                        Me.Text = Format(dVal, MaskFormat)
                    ElseIf Len(Me.Text) = 0 Then
                        Exit Sub
                    Else
                        ErrProv.SetError(Me, "Enter in a valid SSN number in the format " + MaskFormat + ".")
                    End If
                Case 1, 4 'digit and number
                    Me.Text = Format(dVal, MaskFormat)

            End Select

        End Sub

        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            Try
                ' The Window back color is kept whether or not the control is enabled.
                ' MyBase.OnEnabledChanged is not called, so EnabledChanged handlers are not
                ' raised.
                Me.BackColor = SystemColors.Window
            Catch ex As Exception
            End Try
        End Sub

    End Class

End Namespace
