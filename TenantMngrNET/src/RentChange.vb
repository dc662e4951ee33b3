' Form that applies a rent change, as a fixed amount or a percentage, either to everything or to
' one floorplan chosen from a list. Load places the form and fills both combo boxes, and the radio
' buttons and type combo decide which input boxes are visible. Increase and Decrease each build
' statement text from StringResolver strings, the entered number and, when TypeCombo index 1 is
' selected, the floorplan name, then run it through OleDbHelper and close the form. Query results
' are read from the shared AppState.PrimaryReader after each OleDbHelper.ExecuteReader call, and
' the reader is closed once the loop ends.
Option Strict On
Option Explicit On
Imports DevComponents.DotNetBar

Public Class RentChange
    ''' <summary>
    ''' Cached instance handed out by DefInstance. It is rebuilt when it is Nothing or has been
    ''' disposed.
    ''' </summary>
    Private Shared vb6FormDefInstance As RentChange
    ''' <summary>
    ''' True only while DefInstance is constructing a new form. Nothing in this class reads it.
    ''' </summary>
    Private Shared IsInitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Every construction, including through DefInstance, makes this an MDI child of
        ' Startup.DefInst and shows that parent window.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

    ''' <summary>
    ''' The getter creates the form lazily. Setting Nothing forces the next Get to build a fresh
    ''' instance.
    ''' </summary>
    Public Shared Property DefInstance() As RentChange
        Get
            If (vb6FormDefInstance Is Nothing OrElse vb6FormDefInstance.IsDisposed) Then
                IsInitializingDefInstance = True
                vb6FormDefInstance = New RentChange
                IsInitializingDefInstance = False
            End If
            Return vb6FormDefInstance
        End Get
        Set(ByVal value As RentChange)
            vb6FormDefInstance = value
        End Set
    End Property

    ''' <summary>
    ''' Any exception during load, including from GetFloorplans, goes to ErrorLogger with the flag
    ''' True, and the form still opens.
    ''' </summary>
    Private Sub RentChange_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try

            Me.Left = 0
            Me.Top = 0

            If (AppState.IsEnabled = True) Then
                Me.Balloon.Enabled = True
            Else
                Me.Balloon.Enabled = False
            End If

            GetFloorplans()

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Both radios share this handler, and a change to either one fires it, so it checks
    ''' PercentRadio rather than the sender. The visible box is the one the Increase and Decrease
    ''' handlers read.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AmountRadio.CheckedChanged, PercentRadio.CheckedChanged

        Try

            If (Me.PercentRadio.Checked = True) Then
                Me.RentAmt.Visible = False
                Me.Percent.Visible = True
            Else
                Me.RentAmt.Visible = True
                Me.Percent.Visible = False
            End If

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Closes the form without running any statements.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click

        Try

            Me.Close()

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try


    End Sub

    Private Sub Increase_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Increase.Click

        Try

            Dim sql As String
            Dim polq As String

            ' CDec throws on empty or non-numeric text. The catch then logs it, and Close is
            ' skipped, so the form stays open.
            If (Me.AmountRadio.Checked = True) Then


                ' The amount is formatted with the invariant culture, so 25.5 is written as "25.5"
                ' whatever the user's locale.
                sql = StringResolver.GetString(-780256327) & CDec(Me.RentAmt.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)
                If (Me.TypeCombo.SelectedIndex = 1) Then
                    ' Doubling apostrophes keeps a floorplan name that contains one inside its
                    ' quoted literal.
                    sql = sql & StringResolver.GetString(-780256413) & Me.FloorplanCombo.Text.Replace("'", "''")
                End If
                OleDbHelper.ExecuteNonQuery(sql)

                ' A second statement uses the same amount and the same floorplan filter.
                polq = StringResolver.GetString(-780256391) & CDec(Me.RentAmt.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)
                If (Me.TypeCombo.SelectedIndex = 1) Then
                    polq = polq & StringResolver.GetString(-780256413) & Me.FloorplanCombo.Text.Replace("'", "''")
                End If
                OleDbHelper.ExecuteNonQuery(polq)

            Else


                ' A percentage is stored as a fraction, so an entry of 5 becomes 0.05.
                sql = StringResolver.GetString(-780256465) & (CDec(Me.Percent.Text) / 100).ToString(System.Globalization.CultureInfo.InvariantCulture)
                If (Me.TypeCombo.SelectedIndex = 1) Then
                    sql = sql & StringResolver.GetString(-780256413) & Me.FloorplanCombo.Text.Replace("'", "''")
                End If
                OleDbHelper.ExecuteNonQuery(sql)

                polq = StringResolver.GetString(-780257072) & (CDec(Me.Percent.Text) / 100).ToString(System.Globalization.CultureInfo.InvariantCulture)
                If (Me.TypeCombo.SelectedIndex = 1) Then
                    polq = polq & StringResolver.GetString(-780256413) & Me.FloorplanCombo.Text.Replace("'", "''")
                End If
                OleDbHelper.ExecuteNonQuery(polq)

            End If

            ' The form closes only after every statement ran without an exception.
            Me.Close()

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the same two statements as Increase. It then runs a third step: one statement per
    ''' matching row for a floorplan, or a single statement with no filter for everything.
    ''' </summary>
    Private Sub Decrease_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Decrease.Click

        Try

            Dim sql As String
            Dim polq As String

            If (Me.AmountRadio.Checked = True) Then

                sql = StringResolver.GetString(-780257151) & CStr(CDec(Me.RentAmt.Text))
                If (Me.TypeCombo.SelectedIndex = 1) Then
                    sql = sql & StringResolver.GetString(-780256413) & Me.FloorplanCombo.Text.Replace("'", "''")
                End If
                OleDbHelper.ExecuteNonQuery(sql)

                polq = StringResolver.GetString(-780257109) & CStr(CDec(Me.RentAmt.Text))
                If (Me.TypeCombo.SelectedIndex = 1) Then
                    polq = polq & StringResolver.GetString(-780256413) & Me.FloorplanCombo.Text.Replace("'", "''")
                End If
                OleDbHelper.ExecuteNonQuery(polq)

                If (Me.TypeCombo.SelectedIndex = 1) Then

                    ' Finds rows for the chosen floorplan, with the escaped name placed between
                    ' two resolved fragments. Results arrive in AppState.PrimaryReader.
                    OleDbHelper.ExecuteReader(StringResolver.GetString(-780257199) & Me.FloorplanCombo.Text.Replace("'", "''") & StringResolver.GetString(-780210893))

                    Dim str As String
                    ' If the reader is not open, no per-row statements run and the form still
                    ' closes.
                    If (AppState.PrimaryReader.IsClosed = False) Then

                        While (AppState.PrimaryReader.Read())

                            ' Each row gives one statement: the prefix, the amount, a middle
                            ' fragment, and that row's column value with apostrophes doubled. It
                            ' runs while the reader is still open.
                            str = StringResolver.GetString(-780256820) & CStr(CDec(Me.RentAmt.Text)) & StringResolver.GetString(-780256772) & AppState.PrimaryReader.Item(StringResolver.GetString(-780218347)).ToString.Replace("'", "''")
                            OleDbHelper.ExecuteNonQuery(str)

                        End While

                        ' Closing the shared reader frees it for the next ExecuteReader call.
                        AppState.PrimaryReader.Close()

                    End If

                Else

                    ' The all-units case runs a single statement with no per-row key.
                    sql = StringResolver.GetString(-780256820) & CStr(CDec(Me.RentAmt.Text))
                    OleDbHelper.ExecuteNonQuery(sql)

                End If

            Else

                ' An entry of 10 becomes 0.1 in each percentage statement below.
                sql = StringResolver.GetString(-780256875) & CStr(CDec(Me.Percent.Text) / 100)
                If (Me.TypeCombo.SelectedIndex = 1) Then
                    sql = sql & StringResolver.GetString(-780256413) & Me.FloorplanCombo.Text.Replace("'", "''")
                End If
                OleDbHelper.ExecuteNonQuery(sql)

                polq = StringResolver.GetString(-780256954) & CStr(CDec(Me.Percent.Text) / 100)
                If (Me.TypeCombo.SelectedIndex = 1) Then
                    polq = polq & StringResolver.GetString(-780256413) & Me.FloorplanCombo.Text.Replace("'", "''")
                End If
                OleDbHelper.ExecuteNonQuery(polq)

                If (Me.TypeCombo.SelectedIndex = 1) Then

                    OleDbHelper.ExecuteReader(StringResolver.GetString(-780257199) & Me.FloorplanCombo.Text.Replace("'", "''") & StringResolver.GetString(-780210893))
                    Dim str As String
                    If (AppState.PrimaryReader.IsClosed = False) Then

                        While (AppState.PrimaryReader.Read())

                            ' Same per-row pattern as the amount branch, using the fraction in
                            ' place of the amount.
                            str = StringResolver.GetString(-780256905) & CStr(CDec(Me.Percent.Text) / 100) & StringResolver.GetString(-780256772) & AppState.PrimaryReader.Item(StringResolver.GetString(-780218347)).ToString.Replace("'", "''")
                            OleDbHelper.ExecuteNonQuery(str)

                        End While

                        AppState.PrimaryReader.Close()

                    End If

                Else

                    ' The all-units percentage case is likewise one statement.
                    sql = StringResolver.GetString(-780256905) & CStr(CDec(Me.Percent.Text) / 100)
                    OleDbHelper.ExecuteNonQuery(sql)

                End If

            End If

            Me.Close()

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Rows are added in the order the reader returns them, and duplicates are kept. Clearing first
    ''' means repeated calls do not stack entries.
    ''' </summary>
    Private Sub GetFloorplans()

        Try

            'fills FloorplanCombo with the available floorplans
            Me.FloorplanCombo.Items.Clear()
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780256985))
            If (AppState.PrimaryReader.IsClosed = False) Then
                Do While AppState.PrimaryReader.Read()
                    Dim str As String = AppState.PrimaryReader.Item(StringResolver.GetString(-780221541)).ToString
                    Me.FloorplanCombo.Items.Add(CType(str, String))
                Loop
                AppState.PrimaryReader.Close()
            End If

            ' TypeCombo gets exactly two entries. Index 1 means "filter by floorplan" in every
            ' handler of this form.
            Me.TypeCombo.Items.Clear()
            Me.TypeCombo.Items.Add(StringResolver.GetString(-780255534))
            Me.TypeCombo.Items.Add(StringResolver.GetString(-780255489))
            ' Setting the index raises SelectedIndexChanged, which hides FloorplanCombo at start.
            Me.TypeCombo.SelectedIndex = 0

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' FloorplanCombo is shown only for index 1, the same index that adds the floorplan filter in
    ''' the Increase and Decrease handlers.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TypeCombo.SelectedIndexChanged

        Try

            If (Me.TypeCombo.SelectedIndex = 1) Then
                Me.FloorplanCombo.Visible = True
            Else
                Me.FloorplanCombo.Visible = False
            End If

        Catch ex As Exception
            Call ErrorLogger.LogException(ex, True)
        End Try

    End Sub

End Class
