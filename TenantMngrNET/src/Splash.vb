''' <summary>
''' The splash window, written from its callers: Startup shows it while the database opens and
''' closes it when the main window is up; ShowSplash shows it modally as the about box with
''' _keepOpen False, and then a click or the timer closes it.
''' </summary>
Public Class Splash
    Inherits System.Windows.Forms.Form

    Private Shared _default As Splash
    Friend _keepOpen As Boolean = True
    Private WithEvents CloseTimer As New Timer With {.Interval = 4000}
    Private WithEvents TitleLabel As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font(FontFamily.GenericSansSerif, 16.0F, FontStyle.Bold)}

    Public Shared Property DefInst() As Splash
        Get
            If _default Is Nothing OrElse _default.IsDisposed Then
                _default = New Splash
            End If
            Return _default
        End Get
        Set(ByVal value As Splash)
            _default = value
        End Set
    End Property

    Public Sub New()
        FormBorderStyle = FormBorderStyle.FixedSingle
        ControlBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        Size = New Size(420, 220)
        BackColor = Color.FromArgb(155, 183, 217)
        TitleLabel.Text = Application.ProductName & " " & Application.ProductVersion
        Controls.Add(TitleLabel)
    End Sub

    Private Sub OnSplashShown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        CloseTimer.Enabled = Not _keepOpen
    End Sub

    Private Sub OnSplashDone(ByVal sender As Object, ByVal e As EventArgs) Handles CloseTimer.Tick, TitleLabel.Click
        If Not _keepOpen Then
            CloseTimer.Enabled = False
            Close()
        End If
    End Sub

End Class
