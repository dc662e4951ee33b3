Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test body on one UI thread, starts the main window behind the licence check as
''' DESIGN.md lays out, makes databases from the program's schema and reads them back, finds child
''' windows, clicks grid links, raises non-public handlers and answers modal dialogs.
''' </summary>
Public Module TestHelper

    Private uiForm As Form

    ''' <summary>Runs the action on the one UI thread that owns every window of the tests.</summary>
    Public Sub Ui(ByVal action As Action)
        If uiForm Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    uiForm = New Form With {.ShowInTaskbar = False, .Opacity = 0}
                                    Dim h = uiForm.Handle
                                    ready.Set()
                                    Application.Run()
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        uiForm.Invoke(Sub()
                          Try
                              action()
                          Catch ex As Exception
                              failure = ex
                          End Try
                      End Sub)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The database file made last: the one the test runs on.</summary>
    Public Db As String

    ''' <summary>A new database file (Db) made from the program's Schema.sql, holding the rows; returns its path.</summary>
    Public Function NewDatabase(ByVal ParamArray rows() As String) As String
        Db = IO.Path.Combine(IO.Path.GetTempPath(), "tm-" & Guid.NewGuid().ToString("N") & ".db")
        Sql(IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "Schema.sql")))
        Sql(rows)
        Return Db
    End Function

    ''' <summary>
    ''' Runs the statements on Db through a connection of its own and returns the rows the last one
    ''' finds: each row's values joined by "|", the rows by ",". The connection asks for WAL, as the
    ''' program's do: Mono.Data.Sqlite would otherwise switch the journal mode on open and lock the file.
    ''' </summary>
    Public Function Sql(ByVal ParamArray statements() As String) As String
        Dim rows As New List(Of String)
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Db & ";Journal Mode=Wal")
            c.Open()
            For Each s As String In statements
                rows.Clear()
                Using cmd As New Mono.Data.Sqlite.SqliteCommand(s, c), r = cmd.ExecuteReader()
                    While r.Read()
                        Dim values(r.FieldCount - 1) As Object
                        r.GetValues(values)
                        rows.Add(Texts(values))
                    End While
                End Using
            Next
        End Using
        Return String.Join(",", rows)
    End Function

    ''' <summary>
    ''' The main window, on a new database holding the rows, as the program shows it once the licence
    ''' check has passed: its Load handler (which runs the check) is taken off, so the check itself is
    ''' never passed. Child windows left open by an earlier test are closed.
    ''' </summary>
    Public Function StartMain(ByVal ParamArray rows() As String) As Startup
        Dim main As Startup = Startup.DefInst
        For Each f As Form In main.MdiChildren
            f.Close()
        Next
        Dim onLoad As MethodInfo = GetType(Startup).GetMethod("OnFormLoad", BindingFlags.Instance Or BindingFlags.NonPublic)
        RemoveHandler main.Load, CType([Delegate].CreateDelegate(GetType(EventHandler), main, onLoad), EventHandler)
        main.IsMdiContainer = True
        OleDbHelper.OpenConnections("Data Source=" & NewDatabase(rows))
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>The main window's open child window of type T, or Nothing.</summary>
    Public Function Child(Of T As Form)() As T
        Return Startup.DefInst.MdiChildren.OfType(Of T)().SingleOrDefault()
    End Function

    ''' <summary>Calls the object's non-public method (an On... event raiser or a handler) with the arguments.</summary>
    Public Function Raise(ByVal target As Object, ByVal method As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, args)
    End Function

    ''' <summary>Makes the grid's row current and clicks the content of its first (link) cell, as the mouse does.</summary>
    Public Sub ClickLink(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(0)
        Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(0, row))
    End Sub

    ''' <summary>The texts of the items (list entries, a grid row's cells, a list view item's sub items), joined by "|".</summary>
    Public Function Texts(ByVal items As IEnumerable) As String
        Return String.Join("|", items.Cast(Of Object)().Select(Function(o) If(TypeOf o Is DataGridViewCell, Convert.ToString(o.Value),
                                                                           If(TypeOf o Is ListViewItem.ListViewSubItem, o.Text, Convert.ToString(o)))))
    End Function

    ''' <summary>
    ''' Runs the action on the next modal dialog of type T once it shows (call it before what shows
    ''' it), then closes the dialog if the action left it open. A failure of the action is left to the
    ''' test's assertions, so that the dialog still closes.
    ''' </summary>
    Public Sub OnDialog(Of T As Form)(ByVal action As Action(Of T))
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Modal)
                                   If f Is Nothing Then Return
                                   timer.Stop()
                                   Try
                                       action(f)
                                   Catch
                                   End Try
                                   If f.Visible AndAlso f.DialogResult = DialogResult.None Then f.Close()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Closes the next modal dialog (a MsgBox or a form shown with ShowDialog) with the answer.</summary>
    Public Sub AnswerDialog(ByVal answer As DialogResult)
        OnDialog(Of Form)(Sub(f) f.DialogResult = answer)
    End Sub

End Module
