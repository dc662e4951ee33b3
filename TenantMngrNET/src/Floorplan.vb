' Runs a floorplan maintenance form that lists records from the database and edits them through
' one shared set of text boxes. ShowData clears the editor and fills ListView1 from a query read
' through the shared AppState.PrimaryReader. A mouse-up on the list records the selected row's
' RecId and SelIndex, then opens a context menu. The menu's Friend methods work from those two
' fields: LoadSelectedIntoEditor, DeleteSelected and ExecuteAndReload. The IsNew flag decides what
' the Close button does: while it is True, Close resets the editor instead of closing the form.
Option Explicit On

Public Class Floorplan

#Region "Class Level Declarations"

    ''' <summary>
    ''' Backing field for DefInstance, the single form instance handed out to callers.
    ''' </summary>
    Private Shared _DefInstance As Floorplan
    ''' <summary>
    ''' Set to True only while DefInstance is constructing a replacement form.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Set to True by LoadSelectedIntoEditor and back to False by each editor reset; while True,
    ''' CloseButton clears the editor instead of closing the form.
    ''' </summary>
    Private IsNew As Boolean = False
    ''' <summary>
    ''' Key of the current row, used in SaveData and the select and delete statements. Visual Basic
    ''' names ignore case, so the RecId used elsewhere is this same field.
    ''' </summary>
    Private Recid As Long
    ''' <summary>
    ''' Index into ListView1 of the chosen row, or -1 after a reset.
    ''' </summary>
    Private SelIndex As Integer

#Region "DefInstance Property"
    Public Shared Property DefInstance() As Floorplan
        Get
            ' A disposed form cannot be shown again, so a closed instance is replaced as well as a
            ' missing one.
            If _DefInstance Is Nothing OrElse _DefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                _DefInstance = New Floorplan()
                m_InitializingDefInstance = False
            End If

            Return _DefInstance
        End Get
        Set(ByVal value As Floorplan)
            _DefInstance = value
        End Set
    End Property
#End Region

#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Makes the form an MDI child of the startup window and shows that parent, so the child
        ' has a visible container.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

#Region "Form Control Events"

    Private Sub Floorplan_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Me.Top = 0
            Me.Left = 0

            Call ShowData()

            ' The balloon tips follow the shared AppState.IsEnabled setting each time the form
            ' loads.
            If AppState.IsEnabled Then
                BalloonTip1.Enabled = True
            Else
                BalloonTip1.Enabled = False
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try

    End Sub

    Private Sub ShowData()
        Dim sSql As String

        Try
            ' Returns the form to browse mode: Save is hidden, the editor is blank, RecId is 0 and
            ' SelIndex is -1.
            SaveButton.Visible = False
            CloseButton.Text = StringResolver.GetString(-780211646)
            IsNew = False
            RecId = 0
            FloorplanName.Text = String.Empty
            Bedrooms.Text = String.Empty
            Bathrooms.Text = String.Empty
            SquareFoot.Text = String.Empty
            Rent.Text = String.Empty
            Deposit.Text = String.Empty
            Comments.Text = String.Empty
            SelIndex = -1

            Me.ListView1.Items.Clear()

            sSql = StringResolver.GetString(-780247558)

            ' ExecuteReader leaves its results in AppState.PrimaryReader, which the loop below
            ' reads. If that reader is closed, the list simply stays empty.
            Call OleDbHelper.ExecuteReader(sSql)

            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read
                    Dim ListTrx As New ListViewItem

                    ListTrx.Text = AppState.PrimaryReader(StringResolver.GetString(-780221541)).ToString
                    ListTrx.SubItems.Add(AppState.PrimaryReader(StringResolver.GetString(-780247516)).ToString)
                    ListTrx.SubItems.Add(AppState.PrimaryReader(StringResolver.GetString(-780247497)).ToString)
                    ' All three numeric columns here use the same display format string;
                    ' LoadSelectedIntoEditor repeats these column and format lookups.
                    ListTrx.SubItems.Add(Format(AppState.PrimaryReader(StringResolver.GetString(-780247861)), StringResolver.GetString(-780207652)))
                    ListTrx.SubItems.Add(Format(AppState.PrimaryReader(StringResolver.GetString(-780222736)), StringResolver.GetString(-780207652)))
                    ListTrx.SubItems.Add(Format(AppState.PrimaryReader(StringResolver.GetString(-780230987)), StringResolver.GetString(-780207652)))
                    ListTrx.SubItems.Add(AppState.PrimaryReader(StringResolver.GetString(-780253908)).ToString)
                    ' The Tag keeps the row's key. ListView1_MouseUp later turns it into RecId
                    ' with CLng.
                    ListTrx.Tag = AppState.PrimaryReader(StringResolver.GetString(-780247639))

                    ListView1.Items.Add(ListTrx)
                    ListTrx = Nothing

                Loop

                ' The reader is closed as soon as all rows are read, so the next query starts from
                ' a closed reader.
                AppState.PrimaryReader.Close()

            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    Private Sub Close_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CloseButton.Click
        Try
            ' IsNew True means a row is open in the editor. Answering Yes resets the editor to the
            ' same state ShowData sets, but does not reload the list; answering No leaves the
            ' editor as it is.
            If IsNew Then
                If (MsgBox(StringResolver.GetString(-780247737), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes) Then
                    SaveButton.Visible = False
                    CloseButton.Text = StringResolver.GetString(-780211646)
                    IsNew = False
                    RecId = 0
                    FloorplanName.Text = String.Empty
                    Bedrooms.Text = String.Empty
                    Bathrooms.Text = String.Empty
                    SquareFoot.Text = String.Empty
                    Rent.Text = String.Empty
                    Deposit.Text = String.Empty
                    Comments.Text = String.Empty
                    SelIndex = -1
                End If
            Else
                Close()
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try

    End Sub

#End Region

#Region "Save Methods"

    Private Sub Save_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SaveButton.Click
        Try
            ' The list is reloaded only after a successful save. On failure the editor keeps what
            ' the user typed.
            If SaveData() Then
                ShowData()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try
    End Sub

    Private Function SaveData() As Boolean
        Try

            ' A name of only spaces counts as empty, so Trim("   ") stops the save here.
            If Trim(FloorplanName.Text) = String.Empty Then
                MsgBox(StringResolver.GetString(-780207206), MsgBoxStyle.Exclamation)
                Return False
            End If

            Dim sSql As String

            sSql = StringResolver.GetString(-780247687)
            ' Single quotes are doubled before the text goes into the SQL literal, so O'Brien
            ' becomes O''Brien.
            sSql = sSql & StringResolver.GetString(-780247779) & Replace(FloorplanName.Text, "'", "''") & StringResolver.GetString(-780210415)
            ' The numeric fields go through CLng and CDbl. CLng("2.5") gives 2, because it rounds
            ' to even. Text such as "abc" or an empty box throws instead, and the Catch below logs
            ' the error and returns False.
            sSql = sSql & StringResolver.GetString(-780247767) & Format(CLng(Bedrooms.Text), StringResolver.GetString(-780250427))
            sSql = sSql & StringResolver.GetString(-780250414) & Format(CLng(Bathrooms.Text), StringResolver.GetString(-780250427))
            sSql = sSql & StringResolver.GetString(-780250385) & Format(CDbl(SquareFoot.Text), StringResolver.GetString(-780237015))
            sSql = sSql & StringResolver.GetString(-780250375) & Format(CDbl(Rent.Text), StringResolver.GetString(-780237015))
            sSql = sSql & StringResolver.GetString(-780250487) & Format(CDbl(Deposit.Text), StringResolver.GetString(-780237015))
            sSql = sSql & StringResolver.GetString(-780250460) & Replace(Comments.Text, "'", "''") & StringResolver.GetString(-780210415)
            ' RecId is appended last. After a ShowData reset it is 0.
            sSql = sSql & StringResolver.GetString(-780250447) & RecId

            ' A result of -1 from ExecuteNonQuery counts as a failed save.
            If OleDbHelper.ExecuteNonQuery(sSql) = -1 Then
                Return False
            End If

            Return True

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            Return False
        End Try

    End Function

#End Region

#Region "Edit listview & context menu"
    Private Sub ListView1_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseUp
        Dim I As Integer

        Try
            ' Every item is checked, so with several rows selected the last one wins. With no row
            ' selected, RecId and SelIndex keep their earlier values and the menu still opens.
            For I = 0 To ListView1.Items.Count - 1
                If ListView1.Items(I).Selected Then
                    RecId = CLng(ListView1.Items(I).Tag)
                    SelIndex = I
                End If
            Next I

            EditContextMenu()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try

    End Sub
    Public Sub EditContextMenu()
        Try
            ' Looks up a context menu owned by the startup form's DotNetBarManager1 and pops it up
            ' at the current mouse position.
            Dim Menu As DevComponents.DotNetBar.ButtonItem = CType(Startup.DefInst.DotNetBarManager1.ContextMenus(StringResolver.GetString(-780250539)), DevComponents.DotNetBar.ButtonItem)
            Menu.Displayed = False
            Menu.PopupMenu(Control.MousePosition)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try
    End Sub


    Friend Sub ExecuteAndReload()
        Try
            ' Runs one fixed statement, ignores its result, and then rebuilds the list.
            Dim sSql As String = StringResolver.GetString(-780250514)

            OleDbHelper.ExecuteNonQuery(sSql)
            ShowData()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try
    End Sub

    Friend Sub LoadSelectedIntoEditor()
        Try
            ' Switches to edit mode: Save becomes visible, Close takes a different caption, and
            ' IsNew makes Close cancel the edit instead of closing the form.
            SaveButton.Visible = True
            CloseButton.Text = StringResolver.GetString(-780210590)
            IsNew = True

            ' Loads the row whose key is RecId. If several rows match, the last one read fills the
            ' text boxes.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780250236) & RecId)

            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read
                    FloorplanName.Text = AppState.PrimaryReader(StringResolver.GetString(-780221541)).ToString
                    Bedrooms.Text = AppState.PrimaryReader(StringResolver.GetString(-780247516)).ToString
                    Bathrooms.Text = AppState.PrimaryReader(StringResolver.GetString(-780247497)).ToString
                    SquareFoot.Text = Format(AppState.PrimaryReader(StringResolver.GetString(-780247861)), StringResolver.GetString(-780207652))
                    Rent.Text = Format(AppState.PrimaryReader(StringResolver.GetString(-780222736)), StringResolver.GetString(-780207652))
                    Deposit.Text = Format(AppState.PrimaryReader(StringResolver.GetString(-780230987)), StringResolver.GetString(-780207652))
                    Comments.Text = AppState.PrimaryReader(StringResolver.GetString(-780253908)).ToString

                Loop

                AppState.PrimaryReader.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try

    End Sub

    Friend Sub DeleteSelected()
        Try
            ' The confirmation shows the chosen row's name through SelIndex. When SelIndex is -1
            ' the indexer throws, the Catch logs the error, and the list is not reloaded.
            If MsgBox(StringResolver.GetString(-780250189) & ListView1.Items(SelIndex).Text & StringResolver.GetString(-780237264), MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Dim sSql As String = StringResolver.GetString(-780250249) & RecId

                OleDbHelper.ExecuteNonQuery(sSql)
            End If

            ' The list is rebuilt whether or not the user confirmed, and this also resets the
            ' editor.
            ShowData()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try

    End Sub

#End Region


Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub
End Class
