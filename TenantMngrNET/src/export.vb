''' <summary>
''' A form that writes cash transactions from a chosen date range to a CSV file in a chosen folder.
''' On load it moves to the top-left corner, selects the first export type, points the location at
''' the application's startup folder and sets the range to the past month. The export button runs
''' PerformExport only when the first type is selected, and closes the form only if that returns
''' True. PerformExport sends its query through OleDbHelper and then reads the rows from the shared
''' AppState.PrimaryReader, closing that reader when it is done. The folder button replaces the
''' location with a picked folder and keeps the trailing backslash that the file name is appended
''' to.
''' </summary>
Public Class Export

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Makes this form a child window of Startup.DefInst, so it opens inside that container.
        Me.MdiParent = Startup.DefInst

    End Sub
    Private Sub Export_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Left = 0
            Me.Top = 0
            ExportType.SelectedIndex = 0
            ' The trailing backslash matters because PerformExport appends the file name directly
            ' to this text.
            FileLocation.Text = Application.StartupPath & "\"
            ' The range defaults to the month before now.
            ' (set as values: a picker may refuse the text of a date with its time).
            StartingDate.Value = DateAdd(DateInterval.Month, -1, Now)
            EndingDate.Value = Now
        Catch ex As Exception
            Dim err = ex
            Call ErrorLogger.LogException(err, True)
        End Try
    End Sub
    Private Function PerformExport() As Boolean
        Dim LineText As String
        Try
            Dim FileNameAppend As String = String.Empty
            If FileLocation.Text = String.Empty Then
                MsgBox("Please enter a valid file location or name.")
                Return False
            Else
                ' The name is today's date as MM.dd.yy followed by " as of ". Only the first type
                ' adds "-1.csv", so any other type would produce a name with no extension.
                FileNameAppend = Format(Now, "MM.dd.yy") & " as of "

                If ExportType.SelectedIndex = 0 Then
                    FileNameAppend = FileNameAppend & "-1.csv"
                End If

                ' No separator is added before the name, so a location without a trailing slash
                ' makes the name run into the last folder name. CreateText overwrites any existing
                ' file with that name.
                Using sw As System.IO.StreamWriter = System.IO.File.CreateText(FileLocation.Text.Replace("\", "/") & String.Empty & FileNameAppend)
                sw.WriteLine("Type,Num,Date,Name,Memo," _
                    & "Clr,Split,Amount,Balance," _
                    & "Account,Account Balance")

                ' The dates go into the SQL as quoted text with single quotes doubled. Rows come
                ' back newest date first, then by displayorder, then newest createdon, and the
                ' results are left in AppState.PrimaryReader for the loop below.
                Call OleDbHelper.ExecuteReader("select t1.date, t1.amount, t1.num, t3.PersonName, t1.memo, t2.accountname, " _
                    & "t4.hud, t2.balance, t1.transType, t1.displayorder from cashtransactions t1 inner join cashaccounts t2 on " _
                    & "t1.accountid=t2.accountid inner join person t3 on " _
                    & "t3.person_uid=t1.person_uid left join work_hud t4 on t4.unt_uid=t1.unt_uid " _
                    & "where t1.date between '" _
                    & StartingDate.Text.Replace("'", "''") & "' AND '" _
                    & EndingDate.Text.Replace("'", "''") & "' " _
                    & "order by t1.date desc, t1.displayorder, t1.createdon desc ")
                Try
                ' If the reader is already closed, the file gets only the header line.
                If AppState.PrimaryReader.IsClosed = False Then
                    While AppState.PrimaryReader.Read
                        ' Each row becomes one block: a TRANS line with the date and a
                        ' journal-entry label, an amount line, an optional hud line, an
                        ' account-name line, and two filler lines.
                        LineText = "TRANS,," & Format(AppState.PrimaryReader("date"), "MM/dd/yyyy") & ",Journal Entry: " _
                        & Format(AppState.PrimaryReader("date"), "Short Date")
                        sw.WriteLine(LineText)
                        If AppState.PrimaryReader("transType").ToString = "1" Then
                            LineText = ","""","""","""","""",C,," & Format(AppState.PrimaryReader("Amount"), "Fixed")
                        Else
                            LineText = ","""","""","""","""",C,," & Format(AppState.PrimaryReader("Amount"), "Fixed")
                        End If
                        sw.WriteLine(LineText)
                        ' hud comes from a left join, so it is null when no work_hud row matches,
                        ' and its line is left out.
                        If Not IsDBNull(AppState.PrimaryReader("hud")) Then
                            LineText = ",,,,,,,,," & AppState.PrimaryReader("hud").ToString

                            sw.WriteLine(LineText)
                        End If

                        LineText = ",,,,,,,,," & AppState.PrimaryReader("accountname").ToString
                        sw.WriteLine(LineText)
                        LineText = ",,,,,,,,"
                        sw.WriteLine(LineText)
                        LineText = ",,,,,,,,"
                        sw.WriteLine(LineText)
                    End While
                    AppState.PrimaryReader.Close()
                End If
                Finally
                    ' This runs even if writing throws, so the shared reader is not left open.
                    If Not AppState.PrimaryReader.IsClosed Then
                        AppState.PrimaryReader.Close()
                    End If
                End Try
                sw.Close()
                End Using
                ' The message shows only the folder, not the generated file name.
                MsgBox("Export completed successfully." & vbCrLf & "File Location/Name: " & FileLocation.Text & " ")
                Return True
            End If
        Catch ex As Exception
            Dim err = ex
            Call ErrorLogger.LogException(err, True)
            ' Any failure is logged and reported as False, so the caller keeps the form open.
            Return False
        End Try

    End Function

    Private Sub ExportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportButton.Click
        Try
            ' Any other selected export type does nothing.
            If ExportType.SelectedIndex = 0 Then
                If PerformExport() Then
                    Me.Close()
                End If
            End If

        Catch ex As Exception
            Dim err = ex
            Call ErrorLogger.LogException(err, True)
        End Try
    End Sub

    Private Sub Cancel_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Butt.Click
        Try
            Me.Close()
        Catch ex As Exception
            Dim err = ex
            Call ErrorLogger.LogException(err, True)
        End Try
    End Sub

    Private Sub PopupWindow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupWindow.Click
        Try
            FolderBrowser.Description = "Select HTML File Download Location"

            Dim res As DialogResult = FolderBrowser.ShowDialog()

            ' Yes is accepted as a confirmation as well as OK.
            If (res = Windows.Forms.DialogResult.OK Or res = Windows.Forms.DialogResult.Yes) Then
                FileLocation.Text = FolderBrowser.SelectedPath
                If Not FileLocation.Text.EndsWith("\") Then
                    FileLocation.Text = FileLocation.Text & "\"
                End If
            End If

        Catch ex As Exception
            Dim err = ex
            Call ErrorLogger.LogException(err, True)
        End Try
    End Sub
End Class
