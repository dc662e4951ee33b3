''' <summary>
''' The cell of CalendarColumn (LicenseChecker.vb): a grid cell that holds a date and shows it in the short
''' date format.
''' </summary>
Public Class CalendarCell
    Inherits DataGridViewTextBoxCell

    Public Sub New()
        Style.Format = "d"
    End Sub

    Public Overrides ReadOnly Property ValueType() As Type
        Get
            Return GetType(Date)
        End Get
    End Property

End Class
