' Fills and drives a unit-editing form. InitializeForm has to run first: it builds the grid
' columns, the fixed rows of the second list view and the combo items. LoadUnit then matches
' database values against those by index or by text. LoadUnit reads several result sets for one
' unit ID in sequence through the shared AppState.PrimaryReader and closes each one before opening
' the next. The small event handlers adjust date-picker formats, the fee label and the comments
' text. ShowIncludeInfo passes the selected list row to a modal dialog through _lastUpdateTicks.
Partial Public Class Unit
  Inherits System.Windows.Forms.Form

#Region " Declarations "

#End Region ' Declarations 

#Region " Code "

  'Load unit info
  Friend Sub LoadUnit(ByVal UnitID As Integer)
    ' Any exception ends the whole load, so every section after the failing one keeps whatever the
    ' form showed before.
    Try
      ' Running balance for the ledger list; it starts at zero on each call and carries across
      ' rows in reader order.
      Dim TotalRecord As Decimal
      OleDbHelper.ExecuteReader(StringResolver.GetString(-780251411) & CStr(UnitID))
      ' Each section checks IsClosed because all sections share one reader object, which
      ' ExecuteReader leaves closed when it could not open a result.
      If Not AppState.PrimaryReader.IsClosed Then
        ' The loop runs once per returned row, so if there are several rows the last one wins. If
        ' there are none, every control keeps its earlier value.
        Do While AppState.PrimaryReader.Read()
          Address.Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780226842)).ToString
          UnitNumber.Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780221497)).ToString
          UnitAddr2.Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780207009)).ToString
          UnitCity.Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780206994)).ToString
          GetUnitStateCombo().Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780206987)).ToString
          UnitZip.Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780207862)).ToString
          ' _initialized is True only while the floorplan text is assigned, so any code that reads
          ' it during that assignment sees True.
          _initialized = True
          GetFloorplan().Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780221541)).ToString
          _initialized = False
          ' Null description and comment fields are skipped, not cleared, which leaves text from a
          ' previously loaded unit in place.
          If Not IsDBNull(AppState.PrimaryReader.Item(StringResolver.GetString(-780227964))) Then
            Description.Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780227964)).ToString
          End If
          GetBedrooms().Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780247497)).ToString
          GetBeds().Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780247516)).ToString
          ' The square footage, rent, deposit and pet deposit fields all use the same resolved
          ' format pattern.
          GetSquareFoot().Text = Format(AppState.PrimaryReader.Item(StringResolver.GetString(-780247861)), StringResolver.GetString(-780207652))
          GetRent().Text = Format(AppState.PrimaryReader.Item(StringResolver.GetString(-780222736)), StringResolver.GetString(-780207652))
          GetDeposit().Text = Format(AppState.PrimaryReader.Item(StringResolver.GetString(-780230987)), StringResolver.GetString(-780207652))
          GetPetDeposit().Text = Format(AppState.PrimaryReader.Item(StringResolver.GetString(-780260159)), StringResolver.GetString(-780207652))
          ' The pickers start in a custom format from InitializeForm and switch to Short only when
          ' a stored date exists.
          If Not IsDBNull(AppState.PrimaryReader.Item(StringResolver.GetString(-780271408))) Then
            GetVacateDate().Text = Format(AppState.PrimaryReader.Item(StringResolver.GetString(-780271408)), StringResolver.GetString(-780212497))
            GetVacateDate().Format = DateTimePickerFormat.Short
          End If
          ' The value must be a valid index into the two items InitializeForm adds (0 or 1, or -1
          ' for none); any other value throws and is logged.
          GetReadyMove().SelectedIndex() = CType(AppState.PrimaryReader.Item(StringResolver.GetString(-780254673)).ToString(), Integer)
          GetIntervalCombo().SelectedIndex() = CType(AppState.PrimaryReader.Item(StringResolver.GetString(-780256213)).ToString(), Integer)
          GetUnitTypeCombo().Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780258515)).ToString
          For I As Integer = 0 To GetSecondaryCombo().Items.Count - 1
            If GetSecondaryCombo().Items(I).ToString() = AppState.PrimaryReader(StringResolver.GetString(-780228943)).ToString() Then
              GetSecondaryCombo().SelectedIndex = I
              GetPropertyCombo().SelectedIndex = I
              Exit For
            End If
          Next
          If Not IsDBNull(AppState.PrimaryReader.Item(StringResolver.GetString(-780271391))) Then
            GetEndDate().Text = Format(AppState.PrimaryReader.Item(StringResolver.GetString(-780271391)), StringResolver.GetString(-780212497))
            GetEndDate().Format = DateTimePickerFormat.Short
          End If
          CarpetColor.Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780267879)).ToString
          If Not IsDBNull(AppState.PrimaryReader.Item(StringResolver.GetString(-780253908))) Then
            Comments.Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780253908)).ToString
          End If
        Loop
        AppState.PrimaryReader.Close()
      End If

      ' This second result set fills the grace-period, amount and fee-type controls. The label
      ' choice mirrors OnLabelTypeChanged, because setting SelectedIndex here is not relied on to
      ' update it.
      OleDbHelper.ExecuteReader(StringResolver.GetString(-780271363) & CStr(UnitID))
      If Not AppState.PrimaryReader.IsClosed Then
        Do While AppState.PrimaryReader.Read()
          GetGracePeriodDays().Value = CType(AppState.PrimaryReader.Item(StringResolver.GetString(-780214169)).ToString(), Decimal)
          GetInvestAmount().Value = CType(AppState.PrimaryReader.Item(StringResolver.GetString(-780271445)).ToString(), Decimal)
          GetFeeTypeCombo().SelectedIndex = CType(AppState.PrimaryReader.Item(StringResolver.GetString(-780271546)).ToString(), Integer)
          ' A fee type other than 0, 1 or 2 leaves LabelValue unchanged.
          Select Case CInt(AppState.PrimaryReader.Item(StringResolver.GetString(-780271546)).ToString())
            Case 0, 2
              LabelValue.Text = StringResolver.GetString(-780271532)
            Case 1
              LabelValue.Text = StringResolver.GetString(-780258088)
          End Select
        Loop
        AppState.PrimaryReader.Close()
      End If

      GetItemList().Items.Clear()
      ' This text has the unit ID in the middle, with a further resolved part appended after it.
      OleDbHelper.ExecuteReader(StringResolver.GetString(-780231980) & CStr(UnitID) & StringResolver.GetString(-780242794))
      If Not AppState.PrimaryReader.IsClosed Then
        Do While AppState.PrimaryReader.Read()
          Dim LV As ListViewItem = GetItemList().Items.Add(Format(AppState.PrimaryReader(StringResolver.GetString(-780210428)), StringResolver.GetString(-780212497)))
          LV.SubItems.Add(AppState.PrimaryReader(StringResolver.GetString(-780211046)).ToString)
          ' Rows whose type field equals the resolved value put the negated amount in the fourth
          ' column and add to the balance; other rows put the amount in the third column and
          ' subtract. For example, 100 of the first kind followed by 40 of the other shows
          ' balances of 100 and then 60.
          If AppState.PrimaryReader(StringResolver.GetString(-780210388)).ToString = StringResolver.GetString(-780228554) Then
            LV.SubItems.Add(String.Empty)
            LV.SubItems.Add(Format(CDec(AppState.PrimaryReader(StringResolver.GetString(-780211000)).ToString) * CDec(-1), StringResolver.GetString(-780223850)))
            TotalRecord = TotalRecord + CDec(AppState.PrimaryReader(StringResolver.GetString(-780211000)).ToString)
          Else
            LV.SubItems.Add(Format(AppState.PrimaryReader(StringResolver.GetString(-780211000)), StringResolver.GetString(-780223850)))
            LV.SubItems.Add(String.Empty)
            TotalRecord = TotalRecord - CDec(AppState.PrimaryReader(StringResolver.GetString(-780211000)).ToString)
          End If
          LV.SubItems.Add(Format(TotalRecord, StringResolver.GetString(-780223850)))
          LV = Nothing
        Loop
        AppState.PrimaryReader.Close()
      End If

      ' Only rows whose key matches an existing list item are applied; unknown keys are ignored.
      ' Sub-items 1 to 7 exist because InitializeForm pre-adds seven empty ones to each item.
      OleDbHelper.ExecuteReader(StringResolver.GetString(-780271514) & CStr(UnitID))
      If Not AppState.PrimaryReader.IsClosed Then
        Do While AppState.PrimaryReader.Read()
          ' The linear scan costs one pass over the list per returned row.
          For I As Integer = 0 To GetListView2().Items.Count - 1
            If GetListView2().Items(I).Text = AppState.PrimaryReader(StringResolver.GetString(-780271586)).ToString Then
              GetListView2().Items(I).Checked = True
              If Not IsDBNull(AppState.PrimaryReader.Item(StringResolver.GetString(-780251097))) Then
                GetListView2().Items(I).SubItems(1).Text = Format(AppState.PrimaryReader.Item(StringResolver.GetString(-780251097)), StringResolver.GetString(-780212497))
              End If
              If Not IsDBNull(AppState.PrimaryReader.Item(StringResolver.GetString(-780268639))) Then
                GetListView2().Items(I).SubItems(2).Text = Format(AppState.PrimaryReader.Item(StringResolver.GetString(-780268639)), StringResolver.GetString(-780212497))
              End If
              GetListView2().Items(I).SubItems(3).Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780268621)).ToString
              GetListView2().Items(I).SubItems(4).Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780250317)).ToString
              GetListView2().Items(I).SubItems(5).Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780268715)).ToString
              GetListView2().Items(I).SubItems(6).Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780271584)).ToString
              GetListView2().Items(I).SubItems(7).Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780250898)).ToString
              Exit For
            End If
          Next
        Loop
        AppState.PrimaryReader.Close()
      End If

      ' Cells 0 to 5 map to the six columns added in InitializeForm, in order: text, text, combo,
      ' calendar, calendar, checkbox.
      GetGridView().Rows.Clear()
      ' J tracks the index of the row Rows.Add just created, because the grid is cleared first and
      ' rows are appended in read order.
      Dim J As Integer = 0
      OleDbHelper.ExecuteReader(StringResolver.GetString(-780254609) & CStr(UnitID))
      If Not AppState.PrimaryReader.IsClosed Then
        Do While AppState.PrimaryReader.Read()
          GetGridView().Rows.Add()
          GetGridView().Rows(J).Cells(0).Value = CType(AppState.PrimaryReader(StringResolver.GetString(-780227964)).ToString, String)
          GetGridView().Rows(J).Cells(1).Value = Format(CType(AppState.PrimaryReader(StringResolver.GetString(-780216844)).ToString, Decimal), StringResolver.GetString(-780207652))
          GetGridView().Rows(J).Cells(2).Value = CType(AppState.PrimaryReader(StringResolver.GetString(-780227917)).ToString, String)
          ' Values that are not dates become empty cells, so a null or malformed date does not
          ' abort the load.
          If IsDate(AppState.PrimaryReader(StringResolver.GetString(-780235341))) Then
            GetGridView().Rows(J).Cells(3).Value = Format(CType(AppState.PrimaryReader(StringResolver.GetString(-780235341)).ToString, DateTime), StringResolver.GetString(-780212497))
          Else
            GetGridView().Rows(J).Cells(3).Value = String.Empty
          End If
          If IsDate(AppState.PrimaryReader(StringResolver.GetString(-780235318))) Then
            GetGridView().Rows(J).Cells(4).Value = Format(CType(AppState.PrimaryReader(StringResolver.GetString(-780235318)).ToString, DateTime), StringResolver.GetString(-780212497))
          Else
            GetGridView().Rows(J).Cells(4).Value = String.Empty
          End If
          GetGridView().Rows(J).Cells(5).Value = CType(AppState.PrimaryReader(StringResolver.GetString(-780271556)).ToString, Integer)
          J = J + 1
        Loop
        AppState.PrimaryReader.Close()
      End If

      GetDashboardList().Items.Clear()
      OleDbHelper.ExecuteReader(StringResolver.GetString(-780271145) & CStr(UnitID))
      If Not AppState.PrimaryReader.IsClosed Then
        Do While AppState.PrimaryReader.Read()
          ' Each entry joins two fields with the same resolved string that InitializeForm uses as
          ' the pickers' custom format.
          Dim content As String = AppState.PrimaryReader.Item(StringResolver.GetString(-780213100)).ToString & StringResolver.GetString(-780213084) & AppState.PrimaryReader.Item(StringResolver.GetString(-780213076)).ToString
          ' A separate SecondaryReader is used because PrimaryReader is still positioned on the
          ' outer row. Every date found for that row is appended to the entry text.
          OleDbHelper.ExecuteSecondaryReader(StringResolver.GetString(-780271205) & AppState.PrimaryReader.Item(StringResolver.GetString(-780218347)).ToString)
          If Not AppState.SecondaryReader.IsClosed Then
            Do While AppState.SecondaryReader.Read()
              content += StringResolver.GetString(-780271266) & Format(CDate(AppState.SecondaryReader(StringResolver.GetString(-780207376))), StringResolver.GetString(-780212497)) & StringResolver.GetString(-780270782)
            Loop
            AppState.SecondaryReader.Close()
          End If
          GetDashboardList().Items.Add(content)
        Loop
        AppState.PrimaryReader.Close()

      End If
    Catch ex As Exception
      ' Only the primary reader is checked here before logging.
      If Not AppState.PrimaryReader.IsClosed Then
        AppState.PrimaryReader.Close()
      End If
      ErrorLogger.LogException(ex, True)
    End Try
  End Sub

  'Include Reminder
  Friend Sub ShowIncludeInfo()
    Try
      ' Only the first selected item is recorded. If nothing is selected, _lastUpdateTicks keeps
      ' its previous value.
      For I As Integer = 0 To GetListView2().Items.Count - 1
        If GetListView2().Items(I).Selected Then
          _lastUpdateTicks = I
          Exit For
        End If
      Next
      ' ShowDialog blocks until the dialog closes; the dialog is reached through its DefInstance.
      IncludeInfo.DefInstance.ShowDialog()
    Catch ex As Exception
      ErrorLogger.LogException(ex, True)
    End Try
  End Sub

  Private Sub InitializeForm()
    Try
      ' Until a date is loaded or chosen, both pickers show the resolved custom format; LoadUnit
      ' and OnDateFormatChanged switch them to Short.
      GetEndDate().CustomFormat = StringResolver.GetString(-780213084)
      GetEndDate().Format = DateTimePickerFormat.Custom
      GetVacateDate().CustomFormat = StringResolver.GetString(-780213084)
      GetVacateDate().Format = DateTimePickerFormat.Custom
      'Prepare datagrid
      Dim c As New DataGridViewTextBoxColumn
      c.HeaderText = StringResolver.GetString(-780227964)
      ' MaxInputLength limits typed text to 250 characters in the first column and to 15 in the
      ' second.
      c.MaxInputLength = 250
      GetGridView().Columns.Add(c)
      c = Nothing
      c = New DataGridViewTextBoxColumn
      c.HeaderText = StringResolver.GetString(-780216844)
      c.MaxInputLength = 15
      GetGridView().Columns.Add(c)
      c = Nothing
      ' The combo column offers eight fixed entries; LoadUnit writes the stored text straight into
      ' this column's cell.
      Dim d As New DataGridViewComboBoxColumn
      d.HeaderText = StringResolver.GetString(-780227917)
      d.Items.Add(StringResolver.GetString(-780228029))
      d.Items.Add(StringResolver.GetString(-780228014))
      d.Items.Add(StringResolver.GetString(-780227969))
      d.Items.Add(StringResolver.GetString(-780228093))
      d.Items.Add(StringResolver.GetString(-780228075))
      d.Items.Add(StringResolver.GetString(-780228059))
      d.Items.Add(StringResolver.GetString(-780228047))
      d.Items.Add(StringResolver.GetString(-780227646))
      GetGridView().Columns.Add(d)
      d = Nothing
      Dim dte As New CalendarColumn
      dte.HeaderText = StringResolver.GetString(-780252000)
      GetGridView().Columns.Add(dte)
      dte = Nothing

      dte = New CalendarColumn
      dte.HeaderText = StringResolver.GetString(-780251983)
      GetGridView().Columns.Add(dte)
      dte = Nothing

      Dim e As New DataGridViewCheckBoxColumn
      e.HeaderText = StringResolver.GetString(-780271241)
      GetGridView().Columns.Add(e)
      e = Nothing
      ' BeginUpdate and EndUpdate bracket the fill so the list repaints once. Each item gets seven
      ' blank sub-items for LoadUnit to overwrite by index.
      GetListView2().Items.Clear()
      GetListView2().BeginUpdate()
      OleDbHelper.ExecuteReader(StringResolver.GetString(-780271359))
      Dim NewItem As String
      If Not AppState.PrimaryReader.IsClosed Then
        Do While AppState.PrimaryReader.Read()
          Dim l As New ListViewItem
          NewItem = AppState.PrimaryReader.Item(StringResolver.GetString(-780271586)).ToString
          l.Text = NewItem
          l.SubItems.Add(String.Empty)
          l.SubItems.Add(String.Empty)
          l.SubItems.Add(String.Empty)
          l.SubItems.Add(String.Empty)
          l.SubItems.Add(String.Empty)
          l.SubItems.Add(String.Empty)
          l.SubItems.Add(String.Empty)
          GetListView2().Items.Add(l)
          l = Nothing
        Loop
        AppState.PrimaryReader.Close()
      End If
      GetListView2().EndUpdate()

      GetFloorplan().Items.Clear()

      OleDbHelper.ExecuteReader(StringResolver.GetString(-780256985))
      If Not AppState.PrimaryReader.IsClosed Then
        Do While AppState.PrimaryReader.Read()
          NewItem = AppState.PrimaryReader.Item(StringResolver.GetString(-780221541)).ToString
          GetFloorplan().Items.Add(NewItem)
        Loop
        AppState.PrimaryReader.Close()
      End If

      ' Both combos are cleared and filled from the same rows, one field each, which keeps their
      ' indexes aligned for LoadUnit's paired selection.
      GetPropertyCombo().Items.Clear()
      GetSecondaryCombo().Items.Clear()
      OleDbHelper.ExecuteReader(StringResolver.GetString(-780269883))
      If Not AppState.PrimaryReader.IsClosed Then
        Do While AppState.PrimaryReader.Read()
          NewItem = AppState.PrimaryReader.Item(StringResolver.GetString(-780216487)).ToString
          GetPropertyCombo().Items.Add(NewItem)
          GetSecondaryCombo().Items.Add(AppState.PrimaryReader(StringResolver.GetString(-780216460)).ToString)
        Loop
        AppState.PrimaryReader.Close()
      End If

      ' Unlike the other lists, the state combo is not cleared first, so calling InitializeForm
      ' twice would duplicate its entries.
      OleDbHelper.ExecuteReader(StringResolver.GetString(-780252211))
      If Not AppState.PrimaryReader.IsClosed Then
        Do While AppState.PrimaryReader.Read()
          GetUnitStateCombo().Items.Add(CStr(AppState.PrimaryReader.Item(StringResolver.GetString(-780206860))))
        Loop
        AppState.PrimaryReader.Close()
      End If

      ' The interval and ready-move combos get the same two entries, which limits the stored
      ' indexes to 0 and 1.
      GetIntervalCombo().Items.Add(StringResolver.GetString(-780269840))
      GetIntervalCombo().Items.Add(StringResolver.GetString(-780269831))

      GetReadyMove().Items.Add(StringResolver.GetString(-780269840))
      GetReadyMove().Items.Add(StringResolver.GetString(-780269831))
    Catch ex As Exception
      ErrorLogger.LogException(ex, True)
    End Try

  End Sub

  Private Sub InsertTimestamp(ByVal sender As Object, ByVal e As EventArgs)
    Try
      ' The current time, formatted and followed by a resolved separator, is prepended, so the
      ' newest note appears first.
      Comments.Text = Format(Now(), StringResolver.GetString(-780252263)) & StringResolver.GetString(-780252225) & Comments.Text
      ' Resetting SelectionLength leaves no text selected when Focus returns the caret to the box.
      Comments.SelectionLength = 0
      Comments.Focus()
    Catch ex As Exception
      ErrorLogger.LogException(ex, True)
    End Try
  End Sub

  Private Sub OnDateFormatChanged(ByVal sender As Object, ByVal e As EventArgs)
    Try
      ' CallByName reads a property of the sender by late binding, so one handler serves both
      ' pickers. Its name is resolved at run time.
      Dim sID As String = CallByName(sender, StringResolver.GetString(-780217763), CallType.Get).ToString
      Select Case sID
        ' Once the user interacts with a picker, it switches from the placeholder custom format to
        ' Short so the chosen date becomes visible.
        Case StringResolver.GetString(-780269553)
          GetVacateDate().Format = DateTimePickerFormat.Short
        Case StringResolver.GetString(-780269361)
          GetEndDate().Format = DateTimePickerFormat.Short
      End Select
    Catch ex As Exception
      ErrorLogger.LogException(ex, True)
    End Try
  End Sub
  Private Sub OnGridCellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
  End Sub
  Private Sub OnLabelTypeChanged(ByVal sender As Object, ByVal e As EventArgs)
    Try
      ' Types 0 and 2 share one label text and type 1 uses another; any other index leaves the
      ' label unchanged.
      Select Case GetFeeTypeCombo().SelectedIndex
        Case 0, 2
          LabelValue.Text = StringResolver.GetString(-780271532)
        Case 1
          LabelValue.Text = StringResolver.GetString(-780258088)
      End Select
    Catch ex As Exception
      ErrorLogger.LogException(ex, True)
    End Try
  End Sub
#End Region ' Code 


End Class
