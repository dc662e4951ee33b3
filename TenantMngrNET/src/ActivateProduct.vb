''' <summary>
''' The activation dialog that Startup shows when the stored key is a trial key (ValidateActivation
''' returned 1), written from its caller, which then reads AppState.Step: 1 carries on, 2 ends the
''' program. An expired trial (AppState.Timeout above 0 days) ends unless a key that
''' ValidateActivation accepts as a full licence (2) is entered; that key is then stored.
''' </summary>
Public Class ActivateProduct
    Inherits System.Windows.Forms.Form

    Private Shared _default As ActivateProduct
    Private WithEvents KeyText As New TextBox With {.Location = New Point(12, 60), .Width = 300}
    Private WithEvents ActivateButton As New Button With {.Text = "Activate", .Location = New Point(12, 92)}
    Private WithEvents ContinueButton As New Button With {.Text = "Continue", .Location = New Point(237, 92)}
    Private InfoLabel As New Label With {.Location = New Point(12, 12), .Size = New Size(300, 40)}

    Public Shared Property DefInst() As ActivateProduct
        Get
            If _default Is Nothing OrElse _default.IsDisposed Then
                _default = New ActivateProduct
            End If
            Return _default
        End Get
        Set(ByVal value As ActivateProduct)
            _default = value
        End Set
    End Property

    Public Sub New()
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(324, 127)
        Controls.AddRange(New Control() {InfoLabel, KeyText, ActivateButton, ContinueButton})
    End Sub

    Private Sub OnActivateLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        AppState.Step = If(AppState.Timeout > 0, 2, 1)
        InfoLabel.Text = If(AppState.Timeout > 0, "The trial has expired.", "Trial days left: " & -AppState.Timeout)
    End Sub

    Private Sub OnActivateClick(ByVal sender As Object, ByVal e As EventArgs) Handles ActivateButton.Click
        If LicenseChecker.ValidateActivation(KeyText.Text) = 2 Then
            AppState.Config.SetStoredValue(StringResolver.GetString(-780211757), KeyText.Text, False)
            AppState.Step = 1
            Close()
        End If
    End Sub

    Private Sub OnContinueClick(ByVal sender As Object, ByVal e As EventArgs) Handles ContinueButton.Click
        Close()
    End Sub

End Class
