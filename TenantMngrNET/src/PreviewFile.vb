Option Explicit On

Partial Public Class PreviewFile
    Dim ActiveReport As New DataDynamics.ActiveReports.ActiveReport
    Public strReportAssembly As String = String.Empty
    Private m_intPrintPosition As Integer

    ''' <summary>
    ''' Showing the MDI parent right after assigning it means that creating this form, including
    ''' through DefInstance, also brings the parent window up.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()

    End Sub

#Region " Declarations "

    ''' <summary>
    ''' The shared instance that DefInstance hands out; the setter can replace it or clear it to
    ''' Nothing.
    ''' </summary>
    Private Shared defaultInstance As PreviewFile
    ''' <summary>
    ''' Set to True only while the DefInstance getter is constructing a new form, and set back to
    ''' False once construction returns.
    ''' </summary>
    Private Shared instantiatedFormBase As Boolean

#End Region

#Region " Properties "

    ''' <summary>
    ''' Gives callers one reusable preview form. It creates a new one on first use, and again
    ''' whenever the old one has been closed and disposed, so callers never receive a disposed form.
    ''' </summary>
    Public Shared Property DefInstance() As PreviewFile
        Get
            If defaultInstance Is Nothing OrElse defaultInstance.IsDisposed Then
                ' The flag is raised before the constructor runs and lowered after it, so any code
                ' reached during construction can tell it was started from this getter.
                instantiatedFormBase = True
                defaultInstance = New PreviewFile
                instantiatedFormBase = False
            End If
            Return defaultInstance
        End Get
        Set(ByVal value As PreviewFile)
            defaultInstance = value
        End Set
    End Property

#End Region

#Region " Form Handlers "

    ''' <summary>
    ''' Places the form at the top-left of the parent's client area and selects a starting entry in
    ''' the toolbar combo box. Any failure, such as a missing bar or item name, is caught and logged
    ''' so the form still loads.
    ''' </summary>
    Private Sub PreviewFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Left = 0
            Me.Top = 0

            Dim oBar As DevComponents.DotNetBar.Bar = Toolbar.Bars(StringResolver.GetString(-780231805))
            Dim oComboBoxItem As DevComponents.DotNetBar.ComboBoxItem

            oComboBoxItem = oBar.Items(StringResolver.GetString(-780231786))
            ' Index 3 is the fourth entry in the combo box's item list as built at design time, so
            ' reordering those items changes the starting choice.
            oComboBoxItem.SelectedIndex = 3
        Catch oException As Exception
            ErrorLogger.LogException(oException, True)
        End Try
    End Sub

#End Region

#Region " Public Handlers "

    ''' <summary>
    ''' Loads a template file into the preview box and replaces its placeholder tags in four passes:
    ''' current date, property record, tenant record, then a list of rows for the property. Each
    ''' query goes through OleDbHelper.ExecuteReader and is read from the shared
    ''' AppState.PrimaryReader. That reader is closed at the end of each pass, before the next query
    ''' opens it. After each pass, any tags that got no data are replaced with empty text so raw
    ''' placeholders do not remain in the preview.
    ''' </summary>
    Friend Sub LoadReportFile(ByVal strReportFile As String, _
                              ByVal PropertyTabId As String, _
                              ByVal TenantTabId As String)

        ' A DateTimeFormatInfo built with the parameterless constructor is culture-independent, so
        ' GetMonthName returns invariant month names whatever the machine's regional settings are.
        Dim oDateTimeFormat As New System.Globalization.DateTimeFormatInfo
        ' boolData records whether the current pass read at least one row. boolCosts records
        ' whether the list pass read a second or later row.
        Dim boolData, boolCosts As Boolean
        boolCosts = False

        boolData = False

        Try
            ' The template must load before any FindAndReplace call, because every replacement
            ' works on the text now held by PreviewBox.
            PreviewBox.LoadFile(strReportFile)


            'Replace System Tags.
            PreviewBox.FindAndReplace(StringResolver.GetString(-780231770), Format(Now(), StringResolver.GetString(-780212497)), True, False, False)
            ' Day, month and year are inserted as plain integers without padding; for example, on
            ' the 5th of March the day tag becomes "5" and the month tag becomes "3".
            PreviewBox.FindAndReplace(StringResolver.GetString(-780231765), DatePart(DateInterval.Day, Now).ToString(), True, False, False)
            PreviewBox.FindAndReplace(StringResolver.GetString(-780231749), DatePart(DateInterval.Month, Now).ToString(), True, False, False)
            PreviewBox.FindAndReplace(StringResolver.GetString(-780231863), DatePart(DateInterval.Year, Now).ToString(), True, False, False)


            ' The property id is appended directly to the query text, so PropertyTabId must
            ' already be in the form the query expects.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780231834) & PropertyTabId)
            ' The read loop runs only when ExecuteReader left the shared reader open. Otherwise
            ' boolData stays False and all property tags are blanked below.
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read()
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780232230), AppState.PrimaryReader(StringResolver.GetString(-780226842)).ToString(), True, False, False)
                    ' A value that is blank or only whitespace is replaced with empty text, so the
                    ' tag disappears instead of leaving stray spaces.
                    If AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString.Trim = String.Empty Then
                        PreviewBox.FindAndReplace(StringResolver.GetString(-780232216), String.Empty, True, False, False)
                    Else
                        PreviewBox.FindAndReplace(StringResolver.GetString(-780232216), AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString(), True, False, False)
                    End If
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780232314), AppState.PrimaryReader(StringResolver.GetString(-780221497)).ToString(), True, False, False)
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780232311), AppState.PrimaryReader(StringResolver.GetString(-780206994)).ToString(), True, False, False)
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780232282), AppState.PrimaryReader(StringResolver.GetString(-780206987)).ToString(), True, False, False)
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780232268), AppState.PrimaryReader(StringResolver.GetString(-780207862)).ToString(), True, False, False)

                    'Replace Dates Month Scan - Short Form.
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780232380), oDateTimeFormat.GetMonthName(Format(AppState.PrimaryReader(StringResolver.GetString(-780232356)), StringResolver.GetString(-780214057))), True, False, False)
                    'Replace Dates Convetional Scan Short Form.
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780232342), Format(AppState.PrimaryReader(StringResolver.GetString(-780232356)), StringResolver.GetString(-780232444)), True, False, False)
                    'Replace Dates Month Scan - Long Form.
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780232435), oDateTimeFormat.GetMonthName(Format(AppState.PrimaryReader(StringResolver.GetString(-780217534)), StringResolver.GetString(-780214057))), True, False, False)
                    'Replace Dates Convetional Scan Long Form.
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780232409), Format(AppState.PrimaryReader(StringResolver.GetString(-780217534)), StringResolver.GetString(-780232444)), True, False, False)
                    ' This is a third rendering of the same date field as the two long-form
                    ' replacements above, using a different format string.
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780232397), Format(AppState.PrimaryReader(StringResolver.GetString(-780217534)), StringResolver.GetString(-780230965)), True, False, False)

                    ' The three replacements after this one apply the same format string to three
                    ' different fields.
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780230949), AppState.PrimaryReader(StringResolver.GetString(-780230935)).ToString(), True, False, False)
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780230919), Format(AppState.PrimaryReader(StringResolver.GetString(-780225021)), StringResolver.GetString(-780223850)), True, False, False)
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780231024), Format(AppState.PrimaryReader(StringResolver.GetString(-780222736)), StringResolver.GetString(-780223850)), True, False, False)
                    PreviewBox.FindAndReplace(StringResolver.GetString(-780231003), Format(AppState.PrimaryReader(StringResolver.GetString(-780230987)), StringResolver.GetString(-780223850)), True, False, False)

                    ' One row is enough to mark the property pass as filled, which stops the
                    ' blanking step that follows.
                    boolData = True
                Loop
                ' Closing here is required because the next pass reuses AppState.PrimaryReader for
                ' a new query.
                AppState.PrimaryReader.Close()
            End If

            ' When the property query returned no rows, every property tag used in the loop above
            ' is replaced with empty text.
            If boolData = False Then
                PreviewBox.FindAndReplace(StringResolver.GetString(-780232230), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780232216), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780232314), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780232311), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780232282), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780232268), String.Empty, True, False, False)

                PreviewBox.FindAndReplace(StringResolver.GetString(-780232380), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780232342), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780232435), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780232409), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780232397), String.Empty, True, False, False)

                PreviewBox.FindAndReplace(StringResolver.GetString(-780230949), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780230919), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780231024), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780231003), String.Empty, True, False, False)
            End If

            ' The flag is reset so that the property pass's result cannot stop the tenant tags
            ' from being blanked.
            boolData = False

            ' With no tenant id the tenant query is skipped. boolData stays False, so all tenant
            ' tags are blanked at the next step.
            If TenantTabId <> String.Empty Then

                OleDbHelper.ExecuteReader(StringResolver.GetString(-780231097) & TenantTabId)
                If AppState.PrimaryReader.IsClosed = False Then
                    Do While AppState.PrimaryReader.Read()
                        PreviewBox.FindAndReplace(StringResolver.GetString(-780231052), AppState.PrimaryReader(StringResolver.GetString(-780216487)).ToString(), True, False, False)
                        PreviewBox.FindAndReplace(StringResolver.GetString(-780231167), AppState.PrimaryReader(StringResolver.GetString(-780207028)).ToString(), True, False, False)
                        If AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString.Trim = String.Empty Then
                            PreviewBox.FindAndReplace(StringResolver.GetString(-780231141), AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString(), True, False, False)
                        Else
                            PreviewBox.FindAndReplace(StringResolver.GetString(-780231141), AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString(), True, False, False)
                        End If

                        PreviewBox.FindAndReplace(StringResolver.GetString(-780231115), AppState.PrimaryReader(StringResolver.GetString(-780206994)).ToString(), True, False, False)
                        PreviewBox.FindAndReplace(StringResolver.GetString(-780230706), AppState.PrimaryReader(StringResolver.GetString(-780206987)).ToString(), True, False, False)
                        PreviewBox.FindAndReplace(StringResolver.GetString(-780230696), AppState.PrimaryReader(StringResolver.GetString(-780207862)).ToString(), True, False, False)

                        PreviewBox.FindAndReplace(StringResolver.GetString(-780230668), AppState.PrimaryReader(StringResolver.GetString(-780230770)).ToString(), True, False, False)
                        PreviewBox.FindAndReplace(StringResolver.GetString(-780230756), AppState.PrimaryReader(StringResolver.GetString(-780230744)).ToString(), True, False, False)
                        boolData = True
                    Loop
                    AppState.PrimaryReader.Close()
                End If
            End If

            ' This also runs when the tenant query returns no rows, and clears the eight tenant
            ' tags.
            If boolData = False Then
                PreviewBox.FindAndReplace(StringResolver.GetString(-780231052), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780231167), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780231141), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780231115), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780230706), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780230696), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780230668), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780230756), String.Empty, True, False, False)
            End If

            ' The counter starts at 1 so that only the first row of the list query fills the first
            ' tag set.
            Dim intCounter As Integer = 1
            boolData = False

            OleDbHelper.ExecuteReader(StringResolver.GetString(-780230728) & PropertyTabId & StringResolver.GetString(-780230910))
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read()
                    ' Row 1 fills the first tag set, and every later row targets the second set.
                    ' For example, with 3 rows, row 1 sets boolData, and rows 2 and 3 both write
                    ' to the second set's tags and set boolCosts.
                    If intCounter = 1 Then
                        PreviewBox.FindAndReplace(StringResolver.GetString(-780230866), AppState.PrimaryReader(StringResolver.GetString(-780213100)).ToString(), True, False, False)
                        PreviewBox.FindAndReplace(StringResolver.GetString(-780231481), AppState.PrimaryReader(StringResolver.GetString(-780213076)).ToString(), True, False, False)
                        ' The combined tag joins the same two fields used above with a separator
                        ' string between them.
                        PreviewBox.FindAndReplace(StringResolver.GetString(-780231457), AppState.PrimaryReader(StringResolver.GetString(-780213100)).ToString() _
                                                                   & StringResolver.GetString(-780213084) _
                                                                   & AppState.PrimaryReader(StringResolver.GetString(-780213076)).ToString(), True, False, False)
                        boolData = True
                    Else
                        PreviewBox.FindAndReplace(StringResolver.GetString(-780231443), AppState.PrimaryReader(StringResolver.GetString(-780213100)).ToString(), True, False, False)
                        PreviewBox.FindAndReplace(StringResolver.GetString(-780231550), AppState.PrimaryReader(StringResolver.GetString(-780213076)).ToString(), True, False, False)
                        PreviewBox.FindAndReplace(StringResolver.GetString(-780231526), AppState.PrimaryReader(StringResolver.GetString(-780213100)).ToString() _
                                                                   & StringResolver.GetString(-780213084) _
                                                                   & AppState.PrimaryReader(StringResolver.GetString(-780213076)).ToString(), True, False, False)
                        boolCosts = True
                    End If
                    ' The counter only needs to tell the first row apart from the rest, so any
                    ' value above 1 sends rows to the second set.
                    intCounter = intCounter + 1
                Loop
                AppState.PrimaryReader.Close()
            End If

            ' With no rows at all, only the two single-field tags of the first set are blanked
            ' here.
            If boolData = False Then
                PreviewBox.FindAndReplace(StringResolver.GetString(-780230866), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780231481), String.Empty, True, False, False)
            End If

            ' With fewer than two rows, the two single-field tags of the second set are blanked.
            If boolCosts = False Then
                PreviewBox.FindAndReplace(StringResolver.GetString(-780231443), String.Empty, True, False, False)
                PreviewBox.FindAndReplace(StringResolver.GetString(-780231550), String.Empty, True, False, False)
            End If
        Catch ex As Exception
            ' An exception in any pass is logged and stops all remaining replacements, so tags
            ' after the failing point stay in the text.
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Printing starts only when the user confirms the dialog. Page output then comes from the
    ''' BeginPrint and PrintPage handlers below.
    ''' </summary>
    Friend Sub PrintReport()
        Try
            If PrintDialogBox.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocumentBox.Print()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches toolbar clicks by the clicked item's name. Two different item names both close
    ''' the form, and the combo box item sets the preview zoom.
    ''' </summary>
    Private Sub Toolbar_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Toolbar.ItemClick
        Try
            Dim oItem As DevComponents.DotNetBar.BaseItem = _
            sender

            Dim oBar As DevComponents.DotNetBar.Bar = Toolbar.Bars(StringResolver.GetString(-780231805))
            Dim oComboBoxItem As DevComponents.DotNetBar.ComboBoxItem

            Select Case oItem.Name

                Case StringResolver.GetString(-780231512)
                    If PrintDialogBox.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        PrintDocumentBox.Print()
                    End If
                Case StringResolver.GetString(-780231492)
                    SaveReport()
                Case StringResolver.GetString(-780211646)
                    Me.Close()
                Case StringResolver.GetString(-780231605)
                    Me.Close()
                Case StringResolver.GetString(-780231786)
                    oComboBoxItem = oBar.Items(StringResolver.GetString(-780231786))
                    ' Reads a property of the selected combo entry by late binding, removes a
                    ' substring from its text, converts the rest to Decimal and divides by 100.
                    ' For example, text reduced to "150" gives a ZoomFactor of 1.5. A text that
                    ' does not convert, or no selection (index -1), throws, and the error is
                    ' logged.
                    Me.PreviewBox.ZoomFactor = _
                            CType(CType(Replace(CallByName(oComboBoxItem.Items(oComboBoxItem.SelectedIndex), StringResolver.GetString(-780231591), CallType.Get).ToString, StringResolver.GetString(-780231572), String.Empty), Decimal) / 100, Single)
            End Select
        Catch oException As Exception
            ErrorLogger.LogException(oException, True)
        End Try
    End Sub

    Private Sub Toolbar_ItemTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Toolbar.ItemTextChanged
        Dim item As DevComponents.DotNetBar.BaseItem = CType(sender, DevComponents.DotNetBar.BaseItem)

        Select Case item.Name

        End Select
    End Sub

#End Region

    Private Sub SaveReport()

        Try

        Catch oException As Exception
            ErrorLogger.LogException(oException, True)
        End Try

    End Sub

    ''' <summary>
    ''' Resetting the offset lets each new print job start from the beginning of the text, even if
    ''' an earlier job reached the end.
    ''' </summary>
    Private Sub PrintDocumentBox_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocumentBox.BeginPrint
        Try
            m_intPrintPosition = 0
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Prints one page per call. PreviewBox.Print is given the current character offset and the
    ''' total length, and its return value becomes the offset for the next page. For example, with a
    ''' text length of 5000, a first page ending at 2100 requests another page. Printing stops once
    ''' the returned offset reaches 5000.
    ''' </summary>
    Private Sub PrintDocumentBox_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentBox.PrintPage
        Try
            m_intPrintPosition = PreviewBox.Print(m_intPrintPosition, PreviewBox.TextLength, e)

            ' HasMorePages controls whether PrintDocument raises PrintPage again, so this
            ' comparison alone ends the print job.
            If (m_intPrintPosition < PreviewBox.TextLength) Then
                e.HasMorePages = True
            Else
                e.HasMorePages = False
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

End Class
