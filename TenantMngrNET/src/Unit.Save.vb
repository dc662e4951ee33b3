Partial Public Class Unit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a new form whenever none exists or the held one was disposed, so a closed form is
    ''' replaced on the next read. _creatingInstance is True only while the constructor runs.
    ''' Setting the property to Nothing makes the next read build a fresh form.
    ''' </summary>
    Public Shared Property DefInstance() As Unit
        Get
            If _defaultInstance Is Nothing OrElse _defaultInstance.IsDisposed Then
                _creatingInstance = True
                _defaultInstance = New Unit
                _creatingInstance = False
            End If
            Return _defaultInstance
        End Get
        Set(ByVal instance As Unit)
            _defaultInstance = instance
        End Set
    End Property

    ''' <summary>
    ''' Tag carries the unit's id. Zero means a new unit, so nothing is loaded and the blank form is
    ''' shown; any other value is passed to LoadUnit. A Tag that CInt cannot convert throws, and the
    ''' exception is logged.
    ''' </summary>
    Private Sub HandleFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Position the Form
            Me.Top = 0
            Me.Left = 0

            InitializeForm()
            ' Both branches set Enabled to AppState.IsEnabled.
            If AppState.IsEnabled Then Me.GetBalloonTip().Enabled = True Else Me.GetBalloonTip().Enabled = False

            ' _rowCount is the key that SaveUnit uses in its commands. For a new unit it starts at
            ' 0 and is replaced by the id read back after the insert.
            _rowCount = CInt(Me.Tag)
            If CInt(Me.Tag) = 0 Then Exit Sub
            LoadUnit(CInt(Me.Tag))

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on a double-click in ListView2, not on a button.
    ''' </summary>
    Private Sub HandleRefreshClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.DoubleClick
        Try

            ShowIncludeInfo()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    Private Sub OnCloseClick(ByVal i_Sender As System.Object, ByVal i_e As System.EventArgs) Handles Close_Button.Click
        Try

            ' Answering No keeps the form open, and nothing is saved or discarded.
            If MsgBox(StringResolver.GetString(-780267607), vbYesNo + vbQuestion) = vbNo Then Exit Sub
            Me.Close()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' The unit list is reloaded and the form closed only when SaveUnit returns True. On False the
    ''' form stays open, and SaveUnit has already shown any message.
    ''' </summary>
    Private Sub OnSaveClick(ByVal i_Sender As System.Object, ByVal i_e As System.EventArgs) Handles Save_Button.Click
        Try
            If SaveUnit() = True Then
                My.Forms.ManageUnits.LoadUnits()
                Me.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the five detail boxes from the chosen floorplan. While _initialized is True, selection
    ''' changes are ignored and the boxes keep their current values.
    ''' </summary>
    Private Sub OnPopulateClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Floorplan.SelectedIndexChanged

        Try
            If _initialized Then Exit Sub

            ' The floorplan text goes through the same Replace pair used for every text value in
            ' this file before it is concatenated into the query.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780267666) & Me.GetFloorplan().Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210893))
            If Not AppState.PrimaryReader.IsClosed Then
                ' Each row overwrites the five boxes, so when several rows match, the last row's
                ' values remain.
                Do While AppState.PrimaryReader.Read()
                    GetBedrooms().Text = AppState.PrimaryReader(StringResolver.GetString(-780247497)).ToString()
                    GetBathrooms().Text = AppState.PrimaryReader(StringResolver.GetString(-780247516)).ToString()
                    ' Square footage, rent and deposit all use the same format string.
                    GetSquareFoot().Text = Format(AppState.PrimaryReader(StringResolver.GetString(-780247861)), StringResolver.GetString(-780207652))
                    GetRent().Text = Format(AppState.PrimaryReader(StringResolver.GetString(-780222736)), StringResolver.GetString(-780207652))
                    GetDeposit().Text = Format(AppState.PrimaryReader(StringResolver.GetString(-780230987)), StringResolver.GetString(-780207652))
                Loop
                ' The shared reader is closed once it has been read; every ExecuteReader in this
                ' file is followed by this close.
                AppState.PrimaryReader.Close()
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Validates the form, inserts the unit first when it is new, then runs a chain of commands all
    ''' keyed by _rowCount. It returns False on a validation failure, on a duplicate, when any
    ''' command returns -1, or on an exception. Nothing here undoes commands that already ran when a
    ''' later one fails.
    ''' </summary>
    Private Function SaveUnit() As Boolean

        ' The timestamp is taken once, so the insert and the read-back lookup format the same
        ' value and the lookup can find the row just written.
        Dim Now_Date As DateTime = Now() : Dim _found As Boolean = False
        Dim _RowIndex As Integer : Dim _IsChecked As Integer = 0
        Dim Std_Command As String

        ' Six entries are required: unit number, address, state, property selection, grace days
        ' and late fee. A blank or whitespace-only entry, or no property selected, shows a message
        ' and returns False before anything is written.
        Try
            'Exit if required unit data is missing
            If Trim(Me.UnitNumber.Text) = "" Or Trim(Me.Address.Text) = "" Or Trim(Me.GetUnitStateCombo().Text) = "" Or Me.GetPropertyCombo().SelectedIndex = -1 Or Trim(Me.GetGracePeriodDays().Text) = "" Or Trim(Me.GetLateFee().Text) = "" Then _
            MsgBox(StringResolver.GetString(-780207206), MsgBoxStyle.Exclamation) : Return False
            ' A grid row counts only when cells 0 to 2 are all set, and such a row must also have
            ' cells 3 and 4. Example: a row with cells 0 to 2 filled but cell 4 empty returns
            ' False, and nothing is written.
            For _RowIndex = 0 To Me.GetGridView().Rows.Count - 1
                If Not (Me.GetGridView().Rows(_RowIndex).Cells(0).Value Is Nothing) And Not (Me.GetGridView().Rows(_RowIndex).Cells(1).Value Is Nothing) And Not (Me.GetGridView().Rows(_RowIndex).Cells(2).Value Is Nothing) Then
                    If Me.GetGridView().Rows(_RowIndex).Cells(3).Value Is Nothing Or Me.GetGridView().Rows(_RowIndex).Cells(4).Value Is Nothing Then _
                    MsgBox(StringResolver.GetString(-780207206), MsgBoxStyle.Exclamation) : Return False
                End If
            Next

            ' The new-unit path is chosen from the shared instance's Tag, not from Me.Tag.
            If CInt(DefInstance.Tag) = 0 Then
                'Exit if unit address & unit number exist on database
                OleDbHelper.ExecuteReader(StringResolver.GetString(-780267748) & Me.Address.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780268339) & Me.UnitNumber.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210893))
                If Not AppState.PrimaryReader.IsClosed Then
                    Do While AppState.PrimaryReader.Read
                        MsgBox(StringResolver.GetString(-780268314) & Me.Address.Text & StringResolver.GetString(-780268407) & Me.UnitNumber.Text & StringResolver.GetString(-780268389), MsgBoxStyle.Information)
                        _found = True
                    Loop
                    AppState.PrimaryReader.Close()
                End If
                If _found = True Then Return False

                ' Inserts the address, unit number and the formatted timestamp. A result of -1
                ' from ExecuteNonQuery is treated as failure here and in every later command.
                Std_Command = StringResolver.GetString(-780268447) & Me.Address.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780209602) & Me.UnitNumber.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780227874) & Format(Now_Date, StringResolver.GetString(-780212497)) & StringResolver.GetString(-780209943)
                If OleDbHelper.ExecuteNonQuery(Std_Command) = -1 Then Return False
                ' Uses the duplicate-check query with the timestamp added, to select the row just
                ' inserted.
                Std_Command = StringResolver.GetString(-780267748) & Me.Address.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780268339) & Me.UnitNumber.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780268510) & Format(Now_Date, StringResolver.GetString(-780212497)) & StringResolver.GetString(-780268488)
                OleDbHelper.ExecuteReader(Std_Command)
                If Not AppState.PrimaryReader.IsClosed Then
                    Do While AppState.PrimaryReader.Read
                        ' With several rows the last id wins. With none, _rowCount keeps the value
                        ' from Tag, which is 0.
                        _rowCount = CInt(AppState.PrimaryReader(StringResolver.GetString(-780217752)).ToString())
                    Loop
                    AppState.PrimaryReader.Close()
                End If
                ' A second command that needs the new id, run before the main statement.
                Std_Command = StringResolver.GetString(-780268095) & _rowCount & StringResolver.GetString(-780268142)
                If OleDbHelper.ExecuteNonQuery(Std_Command) = -1 Then Return False

            End If

            ' The main statement is built in pieces. Each text field goes through the Replace pair
            ' and is closed with the same resolved string.
            Std_Command = StringResolver.GetString(-780260220)
            Std_Command = Std_Command & StringResolver.GetString(-780268110) & Me.UnitNumber.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            Std_Command = Std_Command & StringResolver.GetString(-780268219) & Me.Address.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            Std_Command = Std_Command & StringResolver.GetString(-780268207) & Me.GetFloorplan().Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            Std_Command = Std_Command & StringResolver.GetString(-780248282) & Me.UnitAddr2.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            Std_Command = Std_Command & StringResolver.GetString(-780248269) & Me.UnitCity.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            Std_Command = Std_Command & StringResolver.GetString(-780248896) & Me.GetUnitStateCombo().Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            Std_Command = Std_Command & StringResolver.GetString(-780248866) & Me.UnitZip.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)

            ' Numeric fields are appended only when not empty, so an empty field is left out of
            ' the statement. CLng rounds half to even: "2.5" is stored as 2 and "3.5" as 4.
            ' Non-numeric text throws, which is logged and returns False.
            If Me.GetBathrooms().Text <> String.Empty Then Std_Command = Std_Command & StringResolver.GetString(-780247767) & Format(CLng(Me.GetBathrooms().Text), StringResolver.GetString(-780250427))
            If Me.GetBedrooms().Text <> String.Empty Then Std_Command = Std_Command & StringResolver.GetString(-780250414) & Format(CLng(Me.GetBedrooms().Text), StringResolver.GetString(-780250427))
            If Me.GetSquareFoot().Text <> String.Empty Then Std_Command = Std_Command & StringResolver.GetString(-780250385) & Format(CDbl(Me.GetSquareFoot().Text), StringResolver.GetString(-780237015))
            If Me.GetRent().Text <> String.Empty Then Std_Command = Std_Command & StringResolver.GetString(-780250375) & Format(CDbl(Me.GetRent().Text), StringResolver.GetString(-780237015))
            If Me.GetDeposit().Text <> String.Empty Then Std_Command = Std_Command & StringResolver.GetString(-780250487) & Format(CDbl(Me.GetDeposit().Text), StringResolver.GetString(-780237015))

            Std_Command = Std_Command & StringResolver.GetString(-780250460) & Me.Comments.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            Std_Command = Std_Command & StringResolver.GetString(-780248912) & Me.Description.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            Std_Command = Std_Command & StringResolver.GetString(-780268181) & Me.GetUnitTypeCombo().Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)

            ' The property's index selects the item at the same index in the secondary combo, so
            ' the two item lists must stay parallel. The validation above already rejects -1.
            If Me.GetPropertyCombo().SelectedIndex = -1 Then Std_Command = Std_Command & StringResolver.GetString(-780268284) Else Std_Command = Std_Command & StringResolver.GetString(-780268271) & Me.GetSecondaryCombo().Items(Me.GetPropertyCombo().SelectedIndex).ToString()
            If Me.GetPetDeposit().Text <> String.Empty Then Std_Command = Std_Command & StringResolver.GetString(-780260118) & Format(CDbl(Me.GetPetDeposit().Text), StringResolver.GetString(-780237015))
            ' A date is appended as typed, with no reformatting, and only when IsDate accepts it.
            If IsDate(Me.GetVacateDate().Text) Then Std_Command = Std_Command & StringResolver.GetString(-780268243) & Me.GetVacateDate().Text & StringResolver.GetString(-780210415)
            ' These two fields store the selected index itself, so the order of the combo items
            ' defines the stored values. No selection appends a separate fragment.
            If Me.GetAllowPetsCombo().SelectedIndex <> -1 Then Std_Command = Std_Command & StringResolver.GetString(-780270908) & CStr(Me.GetAllowPetsCombo().SelectedIndex) Else Std_Command = Std_Command & StringResolver.GetString(-780270896)
            If Me.GetReadyMove().SelectedIndex <> -1 Then Std_Command = Std_Command & StringResolver.GetString(-780270867) & CStr(Me.GetReadyMove().SelectedIndex) Else Std_Command = Std_Command & StringResolver.GetString(-780270970)
            Std_Command = Std_Command & StringResolver.GetString(-780270960) & Me.CarpetColor.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            If IsDate(Me.GetCarpetDate().Text) Then Std_Command = Std_Command & StringResolver.GetString(-780270936) & Me.GetCarpetDate().Text & StringResolver.GetString(-780210415)

            'Update our unit information.
            Std_Command = Std_Command & StringResolver.GetString(-780217949) & _rowCount
            ' For an existing unit the statement is keyed by the Tag id; for a new one, by the id
            ' read back after the insert.
            If OleDbHelper.ExecuteNonQuery(Std_Command) = -1 Then Return False

            ' The grace days and late fee pass through CDec, so text that is not a number throws.
            ' The fee type is stored as its selected index, including -1.
            Std_Command = StringResolver.GetString(-780223723)
            Std_Command = Std_Command & StringResolver.GetString(-780271026) & CDec(Me.GetGracePeriodDays().Text)
            Std_Command = Std_Command & StringResolver.GetString(-780271013) & CDec(Me.GetLateFee().Text)
            Std_Command = Std_Command & StringResolver.GetString(-780270989) & Me.GetFeeTypeCombo().SelectedIndex
            Std_Command = Std_Command & StringResolver.GetString(-780217949) & _rowCount
            If OleDbHelper.ExecuteNonQuery(Std_Command) = -1 Then Return False

            ' A command keyed only by the id, run before the grid rows are written.
            Std_Command = StringResolver.GetString(-780271094) & _rowCount
            If OleDbHelper.ExecuteNonQuery(Std_Command) = -1 Then Return False

            ' Uses the same filter as the validation loop, so cells 3 and 4 are known to be set in
            ' every row that reaches the insert.
            For _RowIndex = 0 To Me.GetGridView().Rows.Count - 1
                If Not (Me.GetGridView().Rows(_RowIndex).Cells(0).Value Is Nothing) And Not (Me.GetGridView().Rows(_RowIndex).Cells(1).Value Is Nothing) And Not (Me.GetGridView().Rows(_RowIndex).Cells(2).Value Is Nothing) Then

                    ' Cell 5 is written as 1 or 0. Nothing or False gives 0, and text that CBool
                    ' cannot read throws.
                    If Me.GetGridView().Rows(_RowIndex).Cells(5).Value IsNot Nothing AndAlso CBool(Me.GetGridView().Rows(_RowIndex).Cells(5).Value.ToString()) = True Then
                        _IsChecked = 1
                    Else
                        _IsChecked = 0
                    End If

                    ' Column order is cell 3 as a date, cell 4 as a date, cell 0 as text, cell 1
                    ' as a decimal, cell 2 as text, cell 3 again, then the flag. Both dates use
                    ' the format used for the timestamp.
                    Std_Command = StringResolver.GetString(-780271046) & _rowCount & StringResolver.GetString(-780209956)
                    Std_Command = Std_Command & Format(CDate(Me.GetGridView().Rows(_RowIndex).Cells(3).Value.ToString()), StringResolver.GetString(-780212497)) & StringResolver.GetString(-780209950)
                    Std_Command = Std_Command & Format(CDate(Me.GetGridView().Rows(_RowIndex).Cells(4).Value.ToString()), StringResolver.GetString(-780212497)) & StringResolver.GetString(-780254088)
                    Std_Command = Std_Command & Me.GetGridView().Rows(_RowIndex).Cells(0).Value.ToString.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780209962)
                    Std_Command = Std_Command & CDec(Me.GetGridView().Rows(_RowIndex).Cells(1).Value.ToString()) & StringResolver.GetString(-780227896)
                    Std_Command = Std_Command & Me.GetGridView().Rows(_RowIndex).Cells(2).Value.ToString.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780227874)
                    Std_Command = Std_Command & Format(CDate(Me.GetGridView().Rows(_RowIndex).Cells(3).Value.ToString()), StringResolver.GetString(-780212497)) & StringResolver.GetString(-780236456)
                    Std_Command = Std_Command & _IsChecked & StringResolver.GetString(-780270782)
                    If OleDbHelper.ExecuteNonQuery(Std_Command) = -1 Then Return False
                End If
            Next
            ' A second id-only command, run before the list items are written.
            Std_Command = StringResolver.GetString(-780263041) & _rowCount
            If OleDbHelper.ExecuteNonQuery(Std_Command) = -1 Then Return False

            ' Only checked items are written. Each item needs at least eight subitems, because
            ' SubItems(7) is read; fewer throws and returns False.
            For _RowIndex = 0 To Me.GetListView2().Items.Count - 1
                If Me.GetListView2().Items(_RowIndex).Checked = True Then

                    Dim lv As ListViewItem
                    lv = (Me.GetListView2().Items(_RowIndex))
                    Dim StartingDate As String = String.Empty
                    Dim AprilStartingDate As String = String.Empty

                    ' A subitem that is not a date falls back to today's date in the timestamp
                    ' format. Example: an empty subitem 1 writes today's date. Valid dates are
                    ' kept as typed.
                    If IsDate(lv.SubItems(1).Text) Then
                        StartingDate = lv.SubItems(1).Text
                    Else
                        StartingDate = Format(Now, StringResolver.GetString(-780212497))
                    End If
                    If IsDate(lv.SubItems(2).Text) Then
                        AprilStartingDate = lv.SubItems(2).Text
                    Else
                        AprilStartingDate = Format(Now, StringResolver.GetString(-780212497))
                    End If

                    Std_Command = StringResolver.GetString(-780270773) & _rowCount & StringResolver.GetString(-780227896)
                    Std_Command = Std_Command & lv.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780209602)
                    Std_Command = Std_Command & StartingDate & StringResolver.GetString(-780209602)
                    Std_Command = Std_Command & AprilStartingDate
                    Std_Command = Std_Command & StringResolver.GetString(-780209602) & lv.SubItems(3).Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780209602)
                    Std_Command = Std_Command & lv.SubItems(4).Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780209602)
                    Std_Command = Std_Command & lv.SubItems(5).Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780209602)
                    Std_Command = Std_Command & lv.SubItems(6).Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780209602)
                    Std_Command = Std_Command & lv.SubItems(7).Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780237242)
                    If OleDbHelper.ExecuteNonQuery(Std_Command) = -1 Then Return False
                    lv = Nothing
                End If
            Next
            ' Reached only after every step has run, including the two loops.
            SaveUnit = True
        Catch ex As Exception
            ' Any exception is logged and the save reports False, leaving the form open.
            ErrorLogger.LogException(ex, True)
            SaveUnit = False
        End Try

    End Function

End Class
