Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test body on one UI thread, starts the main window behind the licence check as
''' DESIGN.md lays out, makes databases from the program's schema and answers modal dialogs.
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

    ''' <summary>A new database file made from the program's Schema.sql; returns its path.</summary>
    Public Function NewDatabase() As String
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "tm-" & Guid.NewGuid().ToString("N") & ".db")
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            conn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "Schema.sql")), conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Return file
    End Function

    ''' <summary>
    ''' The main window as the program shows it once the licence check has passed: its Load handler
    ''' (which runs the check) is taken off, so the check itself is never passed.
    ''' </summary>
    Public Function StartMain(Optional ByVal dbFile As String = Nothing) As Startup
        Dim main As Startup = Startup.DefInst
        Dim onLoad As MethodInfo = GetType(Startup).GetMethod("OnFormLoad", BindingFlags.Instance Or BindingFlags.NonPublic)
        RemoveHandler main.Load, CType([Delegate].CreateDelegate(GetType(EventHandler), main, onLoad), EventHandler)
        main.IsMdiContainer = True
        If dbFile Is Nothing Then dbFile = NewDatabase()
        OleDbHelper.OpenConnections("Data Source=" & dbFile)
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Closes the next modal dialog (a MsgBox or a form shown with ShowDialog) with the answer.</summary>
    Public Sub AnswerDialog(ByVal answer As DialogResult)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal Then
                                           timer.Stop()
                                           f.DialogResult = answer
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

End Module
