''' <summary>
''' Edits one row of ApplyCharges' ListView1. On load, subitems 3 to 6 of the row at _rowIndex fill
''' the late charge, misc charge, notice and effective date controls, and OK writes them back and
''' closes. _rowIndex must be set before the form loads. DefInstance hands out one shared dialog and
''' builds a new one once the old one is disposed. A row with no valid date shows a blank picker,
''' which turns into a short date when the user picks a value.
''' </summary>
Public Class dlgCharge
    Private Shared defInst As dlgCharge
    Private Shared starting As Boolean
    Friend _rowIndex As Integer
    Public Shared Property DefInstance() As dlgCharge
        Get
            ' A disposed form cannot be shown again, so a fresh dialog replaces it.
            If defInst Is Nothing OrElse defInst.IsDisposed Then
                starting = True
                defInst = New dlgCharge
                starting = False
            End If
            Return defInst
        End Get
        Set(ByVal Value As dlgCharge)
            defInst = Value
        End Set
    End Property

    Private Sub dlgCharge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' load values for that a selected item.
            LateCharge.Text = ApplyCharges.DefInstance.ListView1.Items(Me._rowIndex).SubItems(3).Text
            MiscCharge.Text = ApplyCharges.DefInstance.ListView1.Items(Me._rowIndex).SubItems(4).Text
            NoticeText.SelectedItem = ApplyCharges.DefInstance.ListView1.Items(Me._rowIndex).SubItems(5).Text
            If IsDate(ApplyCharges.DefInstance.ListView1.Items(_rowIndex).SubItems(6).Text) Then
                ' Set as a value: a picker may refuse the text of a date with its time.
                EffDate.Value = CDate(ApplyCharges.DefInstance.ListView1.Items(Me._rowIndex).SubItems(6).Text)
                EffDate.Format = DateTimePickerFormat.Short
            Else
                EffDate.Format = DateTimePickerFormat.Custom
                ' A one-space custom format makes the picker look empty while Value still holds a
                ' date, so an empty subitem 6 shows nothing.
                EffDate.CustomFormat = " "
            End If

            If AppState.IsEnabled = True Then
                BalloonTip1.Enabled = True
            Else
                BalloonTip1.Enabled = False
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)

        End Try
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Try
            With Me
                ApplyCharges.DefInstance.ListView1.Items(Me._rowIndex).SubItems(3).Text = LateCharge.Text
                ApplyCharges.DefInstance.ListView1.Items(Me._rowIndex).SubItems(4).Text = MiscCharge.Text
                ' With no notice chosen, the row keeps its own.
                If NoticeText.SelectedItem IsNot Nothing Then ApplyCharges.DefInstance.ListView1.Items(Me._rowIndex).SubItems(5).Text = NoticeText.SelectedItem.ToString
                ' Text is copied as shown, so a picker left blank writes its single space back to
                ' the row.
                ApplyCharges.DefInstance.ListView1.Items(Me._rowIndex).SubItems(6).Text = EffDate.Text
                .Close()
            End With
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub EffDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EffDate.ValueChanged
        Try
            Dim st As String = sender.text.ToString
            ' A single space means the picker was blank, so the first pick switches it to short
            ' date display.
            If st = " " Then
                EffDate.Format = DateTimePickerFormat.Short
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

End Class
