' Startup's OpenViewPayment (the ribbon's QuaternaryButton, "View Check") shows
' ViewPayment.DefInstance, which no file of the first commit defines. No form shows a payment or
' a check: Adjustments posts reversals and PaymentForm, which has no code, would take a payment in.
' Its caller only shows it, so nothing says what it holds: an empty window with its shared instance.
Public Class ViewPayment
    Inherits Form

    Private Shared m_DefInstance As ViewPayment

    Public Shared ReadOnly Property DefInstance() As ViewPayment
        Get
            If m_DefInstance Is Nothing OrElse m_DefInstance.IsDisposed Then m_DefInstance = New ViewPayment()
            Return m_DefInstance
        End Get
    End Property

End Class
