' Event handlers for the occupancy editing form. Changing a date picker switches it to short date
' format, and a start date plus a month count chosen in a combo box gives the lease end date.
' Picking a property refills two parallel combo boxes, one with display names and one with ids,
' from a shared database reader. The edit and add buttons open dialogs and reload the record only
' when the shared DialogAccepted flag comes back True. While _hasChanges is True, ReloadOccupants
' does nothing, and each handler logs exceptions instead of letting them escape.
Partial Public Class EditOccup
 Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' formats the changed date box so that it does not show a time
    ''' </summary>
    Private Sub OnSelectedTypeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged, MoveOut.ValueChanged, MoveIn.ValueChanged, LeaseSigned.ValueChanged


        Try
            Dim stCirc As String
            ' CallByName reads a property of the sender, named by a resolved string, through late
            ' binding; the comparisons below use its value to decide which picker to reformat.
            stCirc = CallByName(sender, StringResolver.GetString(-780217763), CallType.Get).ToString
            'format the date box shown so that it does not show a time
            If stCirc = StringResolver.GetString(-780207376) Then
                GetDateTimePicker1().Format = DateTimePickerFormat.Short
            ElseIf stCirc = StringResolver.GetString(-780207378) Then
                GetDateTimePicker2().Format = DateTimePickerFormat.Short
            ElseIf stCirc = StringResolver.GetString(-780232356) Then
                GetDateTimePicker4().Format = DateTimePickerFormat.Short
                ' Update repaints picker 4 with its new format before its Text is read and parsed
                ' below.
                GetDateTimePicker4().Update()
                If GetComboBox11().SelectedIndex > -1 Then
                    GetDateTimePicker3().Format = DateTimePickerFormat.Short
                    ' The end date is the start date plus the selected number of months; a start
                    ' on the 31st with a term of 1 gives the last day of the next month, since
                    ' DateAdd clamps to that month's length. A non-numeric term makes CInt throw,
                    ' and the catch logs it.
                    GetDateTimePicker3().Text = CStr(DateAdd(DateInterval.Month, CInt(GetComboBox11().Text), CDate(GetDateTimePicker4().Text)))
                End If
            ElseIf stCirc = StringResolver.GetString(-780239347) Then
                GetDateTimePicker3().Format = DateTimePickerFormat.Short
            ElseIf stCirc = StringResolver.GetString(-780240625) Then
                GetDateTimePicker5().Format = DateTimePickerFormat.Short
            End If
        Catch errorname As Exception
            ErrorLogger.LogException(errorname, True)
        End Try
    End Sub

    ''' <summary>
    ''' when a duration is selected update the end date
    ''' </summary>
    Private Sub OnDurationTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LeaseTerm.SelectedIndexChanged

        'if a duration and a start date are entered calculate the end date.

        Try
            ' Both a selected term and a non-empty start date are needed; this repeats the date
            ' handler's calculation, so the end date follows whichever of the two changes last.
            If GetComboBox11().SelectedIndex > -1 Then
                If GetDateTimePicker4().Text <> String.Empty Then
                    GetDateTimePicker3().Format = DateTimePickerFormat.Short
                    GetDateTimePicker3().Text = CStr(DateAdd(DateInterval.Month, CInt(GetComboBox11().Text), CDate(GetDateTimePicker4().Text)))
                End If
            End If
        Catch errorname As Exception
            ErrorLogger.LogException(errorname, True)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' shows the manage form
    ''' </summary>
    Private Sub OnManageLinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' ShowDialog blocks until the default form instance is closed.
            My.Forms.AdditionalOccupant.ShowDialog()
        Catch errorname As Exception
            ErrorLogger.LogException(errorname, True)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' shows or hides the ssn
    ''' </summary>
    Private Sub OnShowPasswordChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasswordChar.CheckedChanged
        Try

            If GetCheckBox1().Checked = True Then
                ' When checked, the text is masked with asterisks; unchecked assigns Nothing, the
                ' null character, so the text shows plainly.
                CType(GetSsn(), TextBox).PasswordChar = "*"c
            Else
                CType(GetSsn(), TextBox).PasswordChar = Nothing
            End If
        Catch errorname As Exception
            ErrorLogger.LogException(errorname, True)
        End Try
    End Sub

    ''' <summary>
    ''' reloads the occupant list
    ''' </summary>
    Private Sub OnReloadClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles PropertyBox.SelectedIndexChanged
        Try

            ' Runs whenever the property selection changes, including changes made in code.
            ReloadOccupants()

        Catch errorname As Exception
            ErrorLogger.LogException(errorname, True)
        End Try
    End Sub

    ''' <summary>
    ''' loads the occupants of the selected property
    ''' </summary>
    Private Sub ReloadOccupants()

        Try

            ' While _hasChanges is True the lists are left exactly as they were.
            If _hasChanges = False Then
                GetOccupantComboBox().Items.Clear()
                GetOccupantIdComboBox().Items.Clear()
                'add an empty line so it is deliberate as to what tenants are added
                GetOccupantComboBox().Items.Add(String.Empty)
                ' Both lists get a first entry, so index N in the name list always matches index N
                ' in the id list; the reselection loops rely on this.
                GetOccupantIdComboBox().Items.Add(StringResolver.GetString(-780212037))

                'only load tenants when a property is selected
                'if property is not selected then exit sub
                If GetComboBox9().SelectedIndex = -1 Or GetComboBox9().SelectedIndex = 0 Then Exit Sub

                ' The property id is taken from GetComboBox13 at the same index as the selected
                ' property, so the two boxes must stay parallel.
                OleDbHelper.ExecuteReader(StringResolver.GetString(-780228333) + GetComboBox13().Items(GetComboBox9().SelectedIndex).ToString + StringResolver.GetString(-780226873))

                ' The reader is shared through AppState, so it is only read when ExecuteReader
                ' left it open.
                If AppState.PrimaryReader.IsClosed = False Then

                    Do While AppState.PrimaryReader.Read

                        Dim strTen As String = AppState.PrimaryReader.Item(StringResolver.GetString(-780226842)).ToString() + StringResolver.GetString(-780214052) + AppState.PrimaryReader.Item(StringResolver.GetString(-780221497)).ToString()
                        GetOccupantComboBox().Items.Add(strTen)
                        GetOccupantIdComboBox().Items.Add(AppState.PrimaryReader.Item(StringResolver.GetString(-780217752)).ToString())
                    Loop

                    ' Closing the shared reader lets later queries reuse it.
                    AppState.PrimaryReader.Close()

                End If

            End If
        Catch errorname As Exception
            ErrorLogger.LogException(errorname, True)
        End Try

    End Sub

    Private Sub OnNoOpClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

        Catch errorname As Exception
            ErrorLogger.LogException(errorname, True)
        End Try
     End Sub

    ''' <summary>
    ''' shows the occupant dialog and reselects the property and occupant
    ''' </summary>
    Private Sub OnEditOccupantClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try

            If MsgBox(StringResolver.GetString(-780252349), MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                ' The flag is reset first so that a True left over from an earlier dialog is not
                ' mistaken for acceptance of this one.
                DialogAccepted = False
                My.Forms.MoveTenantIn.Tag = Me.Tag

                My.Forms.MoveTenantIn.ShowDialog()
                If DialogAccepted = True Then
                    ' Setting the flag makes any ReloadOccupants call while the property selection
                    ' is changed in code do nothing.
                    _hasChanges = True
                    For x = 0 To GetComboBox9().Items.Count - 1
                        ' The loop counts GetComboBox9's items but indexes GetComboBox13, so both
                        ' must hold the same number of entries; a non-integer id makes CType
                        ' throw.
                        If CType(GetComboBox13().Items(x).ToString, Integer) = PendingPrimaryId Then
                            GetComboBox9().SelectedIndex = x
                            GetComboBox13().SelectedIndex = x
                            Exit For

                        End If

                    Next
                    _hasChanges = False
                    ' With the flag cleared, the occupant lists are rebuilt once for the property
                    ' just selected, before the occupant is matched.
                    ReloadOccupants()
                    For x = 0 To GetOccupantComboBox().Items.Count - 1
                        If CType(GetOccupantIdComboBox().Items(x).ToString, Integer) = PendingSecondaryId Then
                            GetOccupantComboBox().SelectedIndex = x
                            GetOccupantIdComboBox().SelectedIndex = x
                            Exit For
                        End If

                    Next

                    ' Reloads the form's fields for the record identified by its Tag.
                    LoadRecord(Me.Tag.ToString)

                End If
            End If


        Catch errorname As Exception
            ErrorLogger.LogException(errorname, True)
        End Try
    End Sub

    ''' <summary>
    ''' shows the add occupant dialog and reloads the record
    ''' </summary>
    Private Sub OnAddOccupantClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try

            If MsgBox(StringResolver.GetString(-780253038), MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                ' Same accept pattern as the edit button, but the property and occupant are not
                ' reselected before the record reloads.
                DialogAccepted = False
                My.Forms.MoveTenantOut.ShowDialog()
                If DialogAccepted = True Then
                    LoadRecord(Me.Tag.ToString)
                End If
            End If

        Catch errorname As Exception
            ErrorLogger.LogException(errorname, True)
        End Try
    End Sub


End Class
