Namespace FunctionalityClass

    ''' <summary>
    ''' The wizard's navigation button, written from the wizard's designer code: a Button that
    ''' keeps a colour scheme choice (DefaultScheme, Scheme) and shows Hint as its tooltip.
    ''' </summary>
    <System.ComponentModel.ToolboxItem(False)> _
    Public Class ExtendedButton
        Inherits System.Windows.Forms.Button

        Public Enum Schemes
            Blue
        End Enum

        Private _defaultScheme As Boolean = True
        Private _scheme As Schemes = Schemes.Blue
        Private _hint As String = ""
        Private _toolTip As ToolTip = Nothing

        Public Sub New()
            MyBase.New()
            ' The wizard's designer gives these buttons a fully transparent BackColor.
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property DefaultScheme() As Boolean
            Get
                Return _defaultScheme
            End Get
            Set(ByVal value As Boolean)
                _defaultScheme = value
                Me.Invalidate()
            End Set
        End Property

        Public Property Scheme() As Schemes
            Get
                Return _scheme
            End Get
            Set(ByVal value As Schemes)
                _scheme = value
                Me.Invalidate()
            End Set
        End Property

        Public Property Hint() As String
            Get
                Return _hint
            End Get
            Set(ByVal value As String)
                _hint = value
                If _toolTip Is Nothing AndAlso Not String.IsNullOrEmpty(value) Then _toolTip = New ToolTip()
                If _toolTip IsNot Nothing Then _toolTip.SetToolTip(Me, value)
            End Set
        End Property

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _toolTip IsNot Nothing Then _toolTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
