' Provides the form for adding or editing one row of dbo.Properties, with the PropertyID carried
' in the form's Tag and 0 meaning a new property. On load it fills the State list from dbo.SSCU
' and then, for an existing ID, copies the row's columns into the controls. Every query goes
' through OleDbHelper, which leaves its result in the shared AppState.PrimaryReader, so each
' method closes that reader before another query runs. Saving a new property first rejects a
' duplicate Address and PropertyName pair, inserts those two columns, and reads back the new ID;
' one UPDATE then writes every field for both new and existing rows.
Imports System.ComponentModel
Imports DevComponents.DotNetBar


Public Class EditProperty
    ''' <summary>
    ''' PropertyID that the UPDATE in SaveRecord targets; it starts as the Tag value and is replaced
    ''' by the generated ID after an insert.
    ''' </summary>
    Dim iNextID As Integer

#Region "Common Initialization"
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.MdiParent = Startup.DefInst
        ' Shows the MDI parent so that this child form has a visible container.
        Startup.DefInst.Show()
    End Sub

    Private Sub EditProperty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Top = 0
            Me.Left = 0
            ' Fills the State list before any record is copied into the controls.
            fillState()

            If AppState.IsEnabled = True Then
                BalloonTip1.Enabled = True
            Else
                BalloonTip1.Enabled = False
            End If
            ' A Tag of 0 leaves the fields blank for a new property; any other value is loaded as
            ' an existing PropertyID.
            iNextID = CInt(Me.Tag)

            If CInt(Me.Tag) = 0 Then
            Else
                LoadRecord(CInt(Me.Tag))
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub


    Friend Sub LoadRecord(ByVal ID As Integer)
        Try
            OleDbHelper.ExecuteReader("SELECT * FROM dbo.Properties WHERE PropertyID = " & ID)

            ' A closed reader is treated as no result, and the controls keep their current text.
            If AppState.PrimaryReader.IsClosed = False Then

                While AppState.PrimaryReader.Read

                    PropertyName.Text = AppState.PrimaryReader("PropertyName").ToString
                    Manager.Text = AppState.PrimaryReader("Manager").ToString
                    Address.Text = AppState.PrimaryReader("Address").ToString
                    Address2.Text = AppState.PrimaryReader("Address2").ToString
                    City.Text = AppState.PrimaryReader("City").ToString
                    State.Text = AppState.PrimaryReader("State").ToString
                    ZipCode.Text = AppState.PrimaryReader("ZipCode").ToString
                    ' DBNull.ToString gives an empty string for the other columns, but a null
                    ' Description or Comments leaves the control's existing text unchanged.
                    If Not IsDBNull(AppState.PrimaryReader("Description")) Then
                        Description.Text = AppState.PrimaryReader("Description").ToString
                    End If

                    WorkPhone.Text = AppState.PrimaryReader("WorkPhone").ToString
                    FaxPhone.Text = AppState.PrimaryReader("FaxPhone").ToString
                    ' The Status column is shown in the control named Type.
                    Type.Text = AppState.PrimaryReader("Status").ToString
                    If Not IsDBNull(AppState.PrimaryReader("Comments")) Then
                        Comments.Text = AppState.PrimaryReader("Comments").ToString
                    End If


                End While

                ' Closing frees the shared reader for the next query.
                AppState.PrimaryReader.Close()

            End If
        Catch ex As Exception
            ' The reader is also closed on error so that later queries can reuse it.
            If AppState.PrimaryReader.IsClosed = False Then AppState.PrimaryReader.Close()
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Function SaveRecord() As Boolean
        Dim pb2 As Boolean = False
        Dim sSQL As String
        Try

            ' Whitespace-only values count as empty after Trim.
            If Trim(PropertyName.Text) = String.Empty Or Trim(Address.Text) = String.Empty Then
                MsgBox("Enter a proper PropertyName value and an Address. Please check", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation)
                Return False
            End If


            If CInt(Me.Tag) = 0 Then
                ' Single quotes are doubled so names such as O'Neil become O''Neil and stay valid
                ' inside the SQL literal.
                OleDbHelper.ExecuteReader("SELECT * FROM dbo.Properties WHERE Address = '" & Address.Text.Replace("'", "''") & "' AND  PropertyName = '" & PropertyName.Text.Replace("'", "''") & "'")
                If AppState.PrimaryReader.IsClosed = False Then
                    While AppState.PrimaryReader.Read
                        MsgBox("This Property: " & PropertyName.Text & " has already been added into the Database.", MsgBoxStyle.Information)
                        ' Any matching row marks a duplicate; the message shows once for each
                        ' match found.
                        pb2 = True
                    End While
                    AppState.PrimaryReader.Close()
                End If
                If pb2 = True Then
                    Return False
                End If

                ' Only the two key columns are inserted here; the shared UPDATE below fills in the
                ' rest.
                sSQL = "INSERT INTO dbo.Properties (Address, PropertyName) VALUES ('" & Address.Text.Replace("'", "''") & "', '" & PropertyName.Text.Replace("'", "''") & "')"
                ' A result of -1 from the helper is treated as failure and stops the save.
                If OleDbHelper.ExecuteNonQuery(sSQL) = -1 Then
                    Return False
                End If

                ' The same lookup used for the duplicate check now finds the inserted row; if
                ' several rows match, the ID from the last one read is kept.
                OleDbHelper.ExecuteReader("SELECT * FROM dbo.Properties WHERE Address = '" & Address.Text.Replace("'", "''") & "' AND  PropertyName = '" & PropertyName.Text.Replace("'", "''") & "'")
                If AppState.PrimaryReader.IsClosed = False Then
                    While AppState.PrimaryReader.Read
                        iNextID = CInt(AppState.PrimaryReader("PropertyID").ToString)
                    End While
                    AppState.PrimaryReader.Close()
                End If
            End If


            ' This UPDATE runs for both new and existing records and writes every column from the
            ' controls.
            sSQL = "UPDATE dbo.Properties SET "
            sSQL = sSQL & "PropertyName = '" & PropertyName.Text.Replace("'", "''") & "'"
            sSQL = sSQL & ", Address = '" & Address.Text.Replace("'", "''") & "'"
            sSQL = sSQL & ", Address2 = '" & Address2.Text.Replace("'", "''") & "'"
            sSQL = sSQL & ", City = '" & City.Text.Replace("'", "''") & "'"
            sSQL = sSQL & ", State = '" & State.Text.Replace("'", "''") & "'"
            sSQL = sSQL & ", ZipCode = '" & ZipCode.Text.Replace("'", "''") & "'"
            sSQL = sSQL & ", Manager = '" & Manager.Text.Replace("'", "''") & "'"
            sSQL = sSQL & ", WorkPhone = '" & WorkPhone.Text.Replace("'", "''") & "'"
            sSQL = sSQL & ", FaxPhone = '" & FaxPhone.Text.Replace("'", "''") & "'"
            sSQL = sSQL & ", Comments = '" & Comments.Text.Replace("'", "''") & "'"
            sSQL = sSQL & ", Description = '" & Description.Text.Replace("'", "''") & "'"
            sSQL = sSQL & ", Status = '" & Type.Text.Replace("'", "''") & "'"
            sSQL = sSQL & " WHERE PropertyID = " & iNextID


            If OleDbHelper.ExecuteNonQuery(sSQL) = -1 Then
                Return False
            End If
            ' Reloads the startup form's combo boxes so that they include the saved property.
            Startup.DefInst.LoadComboBoxes()
            Return True
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            Return False
        End Try
    End Function

#End Region

#Region "Event Handlers"
    Private Sub CancelClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Try

            ' Answering No keeps the form open with its edits.
            If MsgBox("Cancels saving the Property and exit", (MsgBoxStyle.Question Or MsgBoxStyle.YesNo)) = MsgBoxResult.No Then Exit Sub


            Me.Close()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub SaveClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles Save_Button.Click
        Try

            If SaveRecord() = True Then

                ' The ManageProperty list is refreshed and the form closes only after a successful
                ' save.
                My.Forms.ManageProperty.LoadTenants()

                Me.Close()
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub InsertDateTime(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Prepends the current date as abbreviated month, day and four-digit year, followed by
            ' " - ".
            Comments.Text = Format(Now, "MMM-dd-yyyy") & " - " & Comments.Text
            Comments.SelectionLength = 0
            Comments.Focus()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#End Region

#Region "Datasource Population"
    Private Sub fillState()
        Try
            ' State names are the GenericDescr values of dbo.SSCU rows whose Code is 'St'.
            OleDbHelper.ExecuteReader("SELECT dbo.SSCU.GenericDescr FROM dbo.SSCU WHERE dbo.SSCU.Code = 'St'")

            If AppState.PrimaryReader.IsClosed = False Then
                While AppState.PrimaryReader.Read

                    ' A null GenericDescr makes CStr throw; the catch then logs it and the list
                    ' keeps only the entries added so far.
                    State.Items.Add(CStr(AppState.PrimaryReader("GenericDescr")))

                End While

                AppState.PrimaryReader.Close()

            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub


#End Region

End Class
