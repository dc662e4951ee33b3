''' <summary>
''' Lets a user pick a property, then a unit, then a tenant in that unit, shows that tenant's net
''' balances per charge category from the Charges table, and posts a reversing adjustment. Each
''' selection handler fills the next list, so control runs from Load through the property, unit and
''' tenant handlers. Hidden lists (ComboBox2, ComboBox1, ListBox1 to ListBox3) are filled row by row
''' with the visible ones, so a visible index reads the matching key at the same position. Every
''' query reads through the shared AppState.PrimaryReader, and each loop closes it before the next
''' query. Posting runs an update, then per-amount inserts, then a report render, and stops at the
''' first failure.
''' </summary>
Public Class Adjustments

#Region " Windows Form Designer generated code "

    ''Default instance for Forms
    Private Shared m_vb6FormDefInstance As Adjustments
    ''' <summary>
    ''' True only while the DefInstance getter is constructing a new form.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    ''' <summary>
    ''' Creating this form makes it an MDI child of Startup.DefInst and shows that parent window, so
    ''' the main window always appears along with it.
    ''' </summary>
    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()

    End Sub

    ''' <summary>
    ''' Builds a new form when none exists or the old one is disposed, which happens after Close, so
    ''' reopening through this property gives a fresh form. The setter stores whatever is passed,
    ''' with no checks.
    ''' </summary>
    Public Shared Property DefInstance() As Adjustments
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Adjustments()
                m_InitializingDefInstance = False
            End If
            Return m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Adjustments)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Dim IsNotCalledFromLoad As Boolean
    ''' <summary>
    ''' LastName1, FirstName1 and TenantId are set when a tenant is picked in AddList and are read
    ''' later by ReversTransTrigger when posting.
    ''' </summary>
    Dim LastName1 As String
    Dim FirstName1 As String
    ''' <summary>
    ''' Holds the CInt of the tenant's NetID as text, so a non-numeric NetID throws at selection
    ''' time rather than at posting time.
    ''' </summary>
    Dim TenantId As String

    Private Sub Adjustments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Left = 0
            Me.Top = 0

            IsNotCalledFromLoad = False

            ' When exactly one property exists, GetAllProperties selects it, which fires
            ' PropertyBox_SelectedIndexChanged and loads the unit list during Load.
            Call GetAllProperties()
            ' Set as a value: a picker may refuse a date's text (with its time, or a one-digit month).
            DatePayment.Value = Now
            ' The order of these two items matters: GetPropertyList selects index 0, and the same
            ' two strings are compared against TransactionType values and against the selected
            ' item when posting.
            AdjustmentType.Items.Clear()
            AdjustmentType.Items.Add(StringResolver.GetString(-780228554))
            AdjustmentType.Items.Add(StringResolver.GetString(-780210369))
            If AppState.IsEnabled Then
                BalloonTip1.Enabled = True
            Else
                BalloonTip1.Enabled = False
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when a unit is chosen. The visible tenant list and the three hidden lists are cleared
    ''' together so they stay index-aligned.
    ''' </summary>
    Private Sub GetAllTenantsAdd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitNumber.SelectedIndexChanged
        Try
            Dim MovedOutStr As String = String.Empty
            AddList.Items.Clear()
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()
            ListBox3.Items.Clear()
            ' With no unit selected (for example after the unit list is cleared), the tenant lists
            ' are left empty.
            If UnitNumber.SelectedIndex = -1 Then Exit Sub
            ' The unit key is read from ComboBox1 at the same index as the visible unit entry.
            OleDbHelper.ExecuteReader("SELECT * FROM Tenants WHERE TenantUnit =" & ComboBox1.Items(UnitNumber.SelectedIndex))
            If AppState.PrimaryReader.IsClosed = False Then
                While AppState.PrimaryReader.Read
                    ' Status values 0, 1 and 2 pick a label. Any other value keeps the label from
                    ' the previous row, or an empty string on the first row, because MovedOutStr
                    ' is not reset inside the loop.
                    If AppState.PrimaryReader("whichstatus") = 0 Then
                        MovedOutStr = " Inactive"
                    ElseIf AppState.PrimaryReader("whichstatus") = 1 Then
                        MovedOutStr = " Active"
                    ElseIf AppState.PrimaryReader("whichstatus") = 2 Then
                        MovedOutStr = " Deceased"
                    End If
                    AddList.Items.Add(AppState.PrimaryReader("Lastname").ToString & ", " & AppState.PrimaryReader("Firstname").ToString & StringResolver.GetString(-780229309) & MovedOutStr & StringResolver.GetString(-780214489))
                    ' Last name, first name and NetID are added in the same row order as AddList,
                    ' so AddList index i maps to index i in ListBox1, ListBox2 and ListBox3.
                    ListBox1.Items.Add(AppState.PrimaryReader("Lastname").ToString)
                    ListBox2.Items.Add(AppState.PrimaryReader("Firstname").ToString)
                    ListBox3.Items.Add(AppState.PrimaryReader("NetID").ToString)
                End While
                ' The reader is closed only when it was opened, which frees the shared reader for
                ' the next query.
                AppState.PrimaryReader.Close()
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Runs when a tenant is picked. It sums the tenant's charges for the selected unit into eight
    ''' buckets and shows four net balances plus their total.
    ''' </summary>
    Private Sub AddList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddList.SelectedIndexChanged
        Try
            Dim total As Decimal
            Dim rp, rpp, dp, dpp, lc, lcp, op, opp As Decimal
            Dim sql As String
            rpp = 0
            dpp = 0
            op = 0
            opp = 0
            lc = 0
            lcp = 0
            rp = 0
            dp = 0
            total = 0
            ' All five labels are reset first, so a stale balance is never left showing when the
            ' selection is out of range or a later step throws.
            Label2_0.Text = StringResolver.GetString(-780229842)
            Label2_1.Text = StringResolver.GetString(-780229842)
            Label2_2.Text = StringResolver.GetString(-780229842)
            Label2_3.Text = StringResolver.GetString(-780229842)
            Label2_4.Text = StringResolver.GetString(-780229842)
            If AddList.SelectedIndex > -1 And AddList.SelectedIndex < AddList.Items.Count Then
                LastName1 = ListBox1.Items(AddList.SelectedIndex)
                FirstName1 = ListBox2.Items(AddList.SelectedIndex)
                TenantId = CInt(ListBox3.Items(AddList.SelectedIndex))
                ' Charges are filtered by both the tenant key and the unit key, so the same tenant
                ' in another unit is not counted.
                sql = "SELECT * FROM Charges WHERE chargesTenantID=" & TenantId & " AND chargesProperty=" & ComboBox1.Items(UnitNumber.SelectedIndex)
                OleDbHelper.ExecuteReader(sql)
                If AppState.PrimaryReader.IsClosed = False Then
                    While AppState.PrimaryReader.Read
                        ' Uppercased ChargeType is tested against six resolved substrings in
                        ' order, and the first match wins, so a type containing two of them counts
                        ' only in the earlier bucket. Rows matching none fall through to an exact
                        ' TransactionType test against the two adjustment-type strings. Other rows
                        ' are ignored.
                        If AppState.PrimaryReader("ChargeType").ToString.ToUpper.Contains(StringResolver.GetString(-780229357)) = True Then
                            ' Amount goes through its string form to Decimal. A null amount
                            ' becomes an empty string, so the cast throws, and the handler logs it
                            ' and leaves the labels partly filled.
                            rp = rp + CType(AppState.PrimaryReader("amount").ToString, Decimal)
                        ElseIf AppState.PrimaryReader("ChargeType").ToString.ToUpper.Contains(StringResolver.GetString(-780229332)) = True Then
                            rpp = rpp + CType(AppState.PrimaryReader("amount").ToString, Decimal)
                        ElseIf AppState.PrimaryReader("ChargeType").ToString.ToUpper.Contains(StringResolver.GetString(-780223802)) = True Then
                            dp = dp + CType(AppState.PrimaryReader("amount").ToString, Decimal)
                        ElseIf AppState.PrimaryReader("ChargeType").ToString.ToUpper.Contains(StringResolver.GetString(-780223789)) = True Then
                            dpp = dpp + CType(AppState.PrimaryReader("amount").ToString, Decimal)
                        ElseIf AppState.PrimaryReader("ChargeType").ToString.ToUpper.Contains(StringResolver.GetString(-780223763)) = True Then
                            lcp = lcp + CType(AppState.PrimaryReader("amount").ToString, Decimal)
                        ElseIf AppState.PrimaryReader("ChargeType").ToString.ToUpper.Contains(StringResolver.GetString(-780223749)) = True Then
                            lc = lc + CType(AppState.PrimaryReader("amount").ToString, Decimal)
                        ElseIf AppState.PrimaryReader("TransactionType").ToString = StringResolver.GetString(-780210369) Then
                            opp = opp + CType(AppState.PrimaryReader("amount").ToString, Decimal)
                        ElseIf AppState.PrimaryReader("TransactionType").ToString = StringResolver.GetString(-780228554) Then
                            op = op + CType(AppState.PrimaryReader("amount").ToString, Decimal)
                        End If
                    End While
                    AppState.PrimaryReader.Close()
                End If
                ' Each pair shows a balance and adds to the total only when the difference is
                ' positive; otherwise the label gets the fallback string. Rent and deposit
                ' subtract the second bucket from the first, while late and other subtract in the
                ' reverse order. Example: rp=500, rpp=350, lcp=25, lc=0, opp=0, op=40 gives 150 in
                ' Label2_2, 25 in Label2_1, the fallback in Label2_0 and Label2_3, and a total of
                ' 175.
                If rp - rpp > 0 Then
                    Label2_2.Text = Format(Math.Abs(rp - rpp), StringResolver.GetString(-780223850))
                    total = total + (rp - rpp)
                Else
                    Label2_2.Text = StringResolver.GetString(-780207621)
                End If
                If dp - dpp > 0 Then
                    Label2_3.Text = Format(Math.Abs(dp - dpp), StringResolver.GetString(-780223850))
                    total = total + (dp - dpp)
                Else
                    Label2_3.Text = StringResolver.GetString(-780207621)
                End If
                If lcp - lc > 0 Then
                    Label2_1.Text = Format(Math.Abs(lcp - lc), StringResolver.GetString(-780223850))
                    total = total + (lcp - lc)
                Else
                    Label2_1.Text = StringResolver.GetString(-780207621)
                End If
                If opp - op > 0 Then
                    Label2_0.Text = Format(Math.Abs(opp - op), StringResolver.GetString(-780223850))
                    total = total + (opp - op)
                Else
                    Label2_0.Text = StringResolver.GetString(-780207621)
                End If
                Label2_4.Text = Format(total, StringResolver.GetString(-780223850))
            End If
            'SET THE BUTTON CONTROLS
            Command0.Visible = True
            Command1.Visible = True
            Command2.Text = "CLEAR"
        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one SQL text from resolved fragments, the unit text, the tenant's display line, the
    ''' five amounts in the shared number format and the payment date. It hands that text to
    ''' ReportBuilder to render, and writes nothing to the database here. Non-numeric text in any
    ''' amount box throws at its CType, so nothing is rendered.
    ''' </summary>
    Private Sub InsRecord()
        Try
            Dim sql As String = String.Empty
            sql = sql & StringResolver.GetString(-780223840)
            sql = sql & StringResolver.GetString(-780223809)
            sql = sql & StringResolver.GetString(-780223936) & UnitNumber.Text & StringResolver.GetString(-780223917) 'unit number
            sql = sql & (StringResolver.GetString(-780223901) & AddList.SelectedItem & StringResolver.GetString(-780223886))
            sql = sql & StringResolver.GetString(-780223998) & Format(CType(RentPaid.Text, Decimal), StringResolver.GetString(-780223850)) & StringResolver.GetString(-780223979) 'RentPaid
            sql = sql & StringResolver.GetString(-780223963) & Format(CType(DepositPaid.Text, Decimal), StringResolver.GetString(-780223850)) & StringResolver.GetString(-780223948)
            sql = sql & StringResolver.GetString(-780223548) & Format(CType(LateCharge.Text, Decimal), StringResolver.GetString(-780223850)) & StringResolver.GetString(-780223529)
            sql = sql & StringResolver.GetString(-780223513) & Format(CType(OtherPaid.Text, Decimal), StringResolver.GetString(-780223850)) & StringResolver.GetString(-780223498)
            sql = sql & StringResolver.GetString(-780223610) & Format(CType(TotalPaid.Text, Decimal), StringResolver.GetString(-780223850)) & StringResolver.GetString(-780223607)
            ' The picker text is parsed back to a Date and re-formatted, so the SQL always gets
            ' month/day/year whatever the picker displays.
            sql = sql & StringResolver.GetString(-780223591) & Format(CType(DatePayment.Text, Date), "M/dd/yyyy") & StringResolver.GetString(-780223576)
            sql = sql & StringResolver.GetString(-780223560)
            sql = sql & StringResolver.GetString(-780223670)
            ReportBuilder.RenderReportWithCursor(StringResolver.GetString(-780223642), sql, String.Empty, False)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form for a new entry; it runs no query. Clearing the property selection fires
    ''' PropertyBox_SelectedIndexChanged, which empties the unit lists.
    ''' </summary>
    Private Sub GetPropertyList()
        Try
            ' With a single property the selection is kept, so its unit list stays loaded and the
            ' user starts at the unit box.
            If PropertyBox.Items.Count > 1 Then
                PropertyBox.SelectedIndex = -1
            End If

            AddList.Items.Clear()
            RentPaid.Text = StringResolver.GetString(-780207621)
            DepositPaid.Text = StringResolver.GetString(-780207621)
            LateCharge.Text = StringResolver.GetString(-780207621)
            OtherPaid.Text = StringResolver.GetString(-780207621)
            TotalPaid.Text = StringResolver.GetString(-780207621)
            Label2_0.Text = StringResolver.GetString(-780229842)
            Label2_1.Text = StringResolver.GetString(-780229842)
            Label2_2.Text = StringResolver.GetString(-780229842)
            Label2_3.Text = StringResolver.GetString(-780229842)
            Label2_4.Text = StringResolver.GetString(-780229842)

            ' Needs the two items added in Load; on an empty list this assignment throws.
            AdjustmentType.SelectedIndex = 0
            ' Today gives midnight, while Load uses Now, so the time part differs between the
            ' first entry and later ones.
            DatePayment.Value = Today

            ' The post buttons stay hidden until the next tenant selection, and the CANCEL caption
            ' makes Command2 close the form again.
            Command1.Visible = False
            Command0.Visible = False
            Command2.Text = "CANCEL"
            UnitNumber.Focus()

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub PropertyBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyBox.SelectedIndexChanged
        Try
            If PropertyBox.SelectedIndex <> -1 Then
                ' GetUnitNumberList relies on this check, since it indexes ComboBox2 by
                ' PropertyBox.SelectedIndex.
                GetUnitNumberList()
            Else
                UnitNumber.Items.Clear()
                ComboBox1.Items.Clear()
            End If
        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the visible property list and the hidden ComboBox2 from the same row, so ComboBox2 at
    ''' a given index holds the value later used as PropId for that property.
    ''' </summary>
    Private Sub GetAllProperties()
        Try
            PropertyBox.Items.Clear()
            ComboBox2.Items.Clear()

            OleDbHelper.ExecuteReader(StringResolver.GetString(-780224493))
            If AppState.PrimaryReader.IsClosed = False Then
                While AppState.PrimaryReader.Read
                    PropertyBox.Items.Add(AppState.PrimaryReader(StringResolver.GetString(-780216487)).ToString)
                    ComboBox2.Items.Add(AppState.PrimaryReader(StringResolver.GetString(-780216460)).ToString)
                End While
                AppState.PrimaryReader.Close()

            End If

            ' Auto-selecting the only property fires the selection handler, which loads units
            ' without a user click.
            If PropertyBox.Items.Count = 1 Then
                PropertyBox.SelectedIndex = 0
            End If

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub GetUnitNumberList()
        Try
            UnitNumber.Items.Clear()
            ComboBox1.Items.Clear()
            ' The property key is taken from ComboBox2 at the visible index and placed unquoted in
            ' the SQL, so it is expected to be numeric.
            OleDbHelper.ExecuteReader("SELECT * FROM Unit WHERE PropId=" & ComboBox2.Items(PropertyBox.SelectedIndex).ToString & "")
            If AppState.PrimaryReader.IsClosed = False Then
                While AppState.PrimaryReader.Read
                    ' The visible unit text joins a resolved column and UnitTag, while ComboBox1
                    ' gets the row's id at the same index for later lookups.
                    Dim un As String = AppState.PrimaryReader(StringResolver.GetString(-780226842)).ToString & " ( " & AppState.PrimaryReader("UnitTag").ToString
                    UnitNumber.Items.Add(un)
                    ComboBox1.Items.Add(AppState.PrimaryReader("id"))
                End While
                AppState.PrimaryReader.Close()
            End If
        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    Private Sub ButtonChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command2.Click
        Try
            ' The button's caption decides its action: CANCEL closes the form, and any other
            ' caption (CLEAR after a tenant pick) resets the form through GetPropertyList.
            If Command2.Text = "CANCEL" Then
                Me.Close()
            Else
                Call GetPropertyList()
            End If

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ReversePost(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command0.Click
        Try
            ' On Yes, three steps run in order: the update, then the per-amount inserts, then the
            ' report render. A False from either of the first two returns early, skips the reset
            ' and leaves the entries for correction. Answering No still resets the form.
            If MsgBox("Do you like to post this reverse transactions", MsgBoxStyle.Question + vbYesNo) = MsgBoxResult.Yes Then
                If FinCheckControls() = False Then
                    Exit Sub
                End If

                If ReversTransTrigger() = False Then
                    Exit Sub
                End If
                InsRecord()
            End If
            Call GetPropertyList()

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Renders the report only, without the update or the inserts that Command0 performs.
    ''' </summary>
    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        Try
            Call InsRecord()

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Sends one non-query built from resolved fragments. Each of the four amount boxes is paired
    ''' with Wht and inserted as raw text, without the Decimal parse used elsewhere, and the
    ''' statement is limited to the selected unit's key. Returns False when ExecuteNonQuery returns
    ''' -1 or anything throws.
    ''' </summary>
    Private Function FinCheckControls() As Boolean

        Dim Wht As String
        Dim sql As String

        Try
            ' Reads, late-bound, a property named by a resolved string from the selected
            ' adjustment item and compares it with the first adjustment string. With nothing
            ' selected this throws, and the function returns False.
            If CallByName(AdjustmentType.SelectedItem, StringResolver.GetString(-780223618), CallType.Get) = StringResolver.GetString(-780228554) Then
                Wht = StringResolver.GetString(-780223739)
            Else
                Wht = StringResolver.GetString(-780223731)
            End If
            sql = StringResolver.GetString(-780223723)
            sql = sql & StringResolver.GetString(-780223691) & Wht & ", " & OtherPaid.Text & StringResolver.GetString(-780214052)
            sql = sql & StringResolver.GetString(-780224306) & Wht & ", " & RentPaid.Text & StringResolver.GetString(-780214052)
            sql = sql & StringResolver.GetString(-780224291) & Wht & ", " & DepositPaid.Text & StringResolver.GetString(-780214052)
            sql = sql & StringResolver.GetString(-780224270) & Wht & ", " & LateCharge.Text
            sql = sql & (StringResolver.GetString(-780217949) & ComboBox1.Items(UnitNumber.SelectedIndex))

            If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                Return False
            End If

            Return True

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Sends one statement for each amount box holding a positive value, in the order rent,
    ''' deposit, late charge, other. It returns False at the first -1 result, and statements already
    ''' sent are not undone. Each statement differs only in the resolved fragment after the
    ''' timestamp and in the amount.
    ''' </summary>
    Private Function ReversTransTrigger() As Boolean
        Try
            Dim Wht As String
            Dim WhtActivity As String
            ' The selected adjustment type sets both the transaction string Wht and the activity
            ' text WhtActivity for every statement below.
            If CallByName(AdjustmentType.SelectedItem, StringResolver.GetString(-780223618), CallType.Get) = StringResolver.GetString(-780228554) Then
                Wht = StringResolver.GetString(-780228554)
                WhtActivity = StringResolver.GetString(-780224375)
            Else
                Wht = StringResolver.GetString(-780210369)
                WhtActivity = StringResolver.GetString(-780224356)
            End If

            Dim sql As String
            ' Single quotes in the names are doubled so the names can sit inside quoted SQL
            ' literals.
            Dim SqlLastName As String = Replace(LastName1, "'", "''")
            Dim SqlFirstName As String = Replace(FirstName1, "'", "''")
            ' Zero or negative amounts send nothing. Non-numeric text throws, and the function
            ' returns False.
            If CType(RentPaid.Text, Decimal) > 0 Then

                ' The timestamp is formatted at build time, so statements sent in one post can
                ' differ slightly in their time.
                sql = StringResolver.GetString(-780217021) & ComboBox1.Items(UnitNumber.SelectedIndex) & StringResolver.GetString(-780214052) & TenantId & StringResolver.GetString(-780227896) & SqlLastName & StringResolver.GetString(-780209602) & SqlFirstName & StringResolver.GetString(-780209602) & Format(Now, StringResolver.GetString(-780212497)) & StringResolver.GetString(-780224350) & WhtActivity & StringResolver.GetString(-780224325) & SqlLastName & StringResolver.GetString(-780213084) & SqlFirstName & StringResolver.GetString(-780224435) & Wht & StringResolver.GetString(-780209962) & CType(RentPaid.Text, Decimal) & StringResolver.GetString(-780227922)
                If OleDbHelper.ExecuteNonQuery(sql) = -1 Then Return False

            End If

            If CType(DepositPaid.Text, Decimal) > 0 Then

                sql = StringResolver.GetString(-780217021) & ComboBox1.Items(UnitNumber.SelectedIndex) & StringResolver.GetString(-780214052) & TenantId & StringResolver.GetString(-780227896) & SqlLastName & StringResolver.GetString(-780209602) & SqlFirstName & StringResolver.GetString(-780209602) & Format(Now, StringResolver.GetString(-780212497)) & StringResolver.GetString(-780224431) & WhtActivity & StringResolver.GetString(-780224325) & SqlLastName & StringResolver.GetString(-780213084) & SqlFirstName & StringResolver.GetString(-780224435) & Wht & StringResolver.GetString(-780209962) & CType(DepositPaid.Text, Decimal) & StringResolver.GetString(-780227922)
                If OleDbHelper.ExecuteNonQuery(sql) = -1 Then Return False
            End If

            If CType(LateCharge.Text, Decimal) > 0 Then

                sql = StringResolver.GetString(-780217021) & ComboBox1.Items(UnitNumber.SelectedIndex) & StringResolver.GetString(-780214052) & TenantId & StringResolver.GetString(-780227896) & SqlLastName & StringResolver.GetString(-780209602) & SqlFirstName & StringResolver.GetString(-780209602) & Format(Now, StringResolver.GetString(-780212497)) & StringResolver.GetString(-780224404) & WhtActivity & StringResolver.GetString(-780224325) & SqlLastName & StringResolver.GetString(-780213084) & SqlFirstName & StringResolver.GetString(-780224435) & Wht & StringResolver.GetString(-780209962) & CType(LateCharge.Text, Decimal) & StringResolver.GetString(-780227922)
                If OleDbHelper.ExecuteNonQuery(sql) = -1 Then Return False
            End If
            If CType(OtherPaid.Text, Decimal) > 0 Then

                sql = StringResolver.GetString(-780217021) & ComboBox1.Items(UnitNumber.SelectedIndex) & StringResolver.GetString(-780214052) & TenantId & StringResolver.GetString(-780227896) & SqlLastName & StringResolver.GetString(-780209602) & SqlFirstName & StringResolver.GetString(-780209602) & Format(Now, StringResolver.GetString(-780212497)) & StringResolver.GetString(-780224391) & WhtActivity & StringResolver.GetString(-780224325) & SqlLastName & StringResolver.GetString(-780213084) & SqlFirstName & StringResolver.GetString(-780224435) & Wht & StringResolver.GetString(-780209962) & CType(OtherPaid.Text, Decimal) & StringResolver.GetString(-780227922)
                If OleDbHelper.ExecuteNonQuery(sql) = -1 Then Return False
            End If

            Return True
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Recomputes the total whenever any of the four amount boxes loses focus. Example: 100, 50, 0
    ''' and 25 give 175 in the shared format. If any box is not numeric the cast throws, the error
    ''' is logged and TotalPaid keeps its previous value.
    ''' </summary>
    Private Sub MaskEdit5_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles OtherPaid.LostFocus, RentPaid.LostFocus, LateCharge.LostFocus, DepositPaid.LostFocus
        Try

            TotalPaid.Text = Format(CType(RentPaid.Text, Decimal) + CType(DepositPaid.Text, Decimal) + CType(LateCharge.Text, Decimal) + CType(OtherPaid.Text, Decimal), StringResolver.GetString(-780223850))

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub


End Class
