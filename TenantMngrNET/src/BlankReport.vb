''' <summary>
''' An ActiveReports report whose whole design comes from the layout its constructor loads, keyed on
''' its own type.
''' </summary>
Public NotInheritable Class BlankReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub

#Region "ActiveReports Designer generated code"
    Private Sub InitializeReport()
        Me.LoadLayout(Me.GetType(), "")
    End Sub
#End Region

End Class
