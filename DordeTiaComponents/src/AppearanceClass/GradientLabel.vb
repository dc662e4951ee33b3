Namespace AppearanceClass

    ''' <summary>
    ''' A caption bar: Caption drawn in ForeColor and Font over a horizontal gradient from
    ''' BackgroundGradientColor1 (left) to BackgroundGradientColor2 (right). Written from the
    ''' program's form designers, which set only these members.
    ''' </summary>
    Public Class GradientLabel
        Inherits System.Windows.Forms.Control

        ''' <summary>
        ''' The gradient end colours start as LightSteelBlue on the left and CornflowerBlue on the
        ''' right until a designer sets them.
        ''' </summary>
        Private _color1 As Color = Color.LightSteelBlue
        Private _color2 As Color = Color.CornflowerBlue
        Private _caption As String = ""

        Public Sub New()
            MyBase.New()
            ' With UserPaint and AllPaintingInWmPaint, OnPaint draws the whole surface itself.
            ' Double buffering keeps the gradient from flickering, and ResizeRedraw repaints
            ' everything on a resize so the gradient stretches to the new width.
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            Me.Size = New Size(150, 24)
        End Sub

        <System.ComponentModel.Category("Appearance")> _
        Public Property BackgroundGradientColor1() As Color
            Get
                Return _color1
            End Get
            Set(ByVal Value As Color)
                _color1 = Value
                ' Each setter invalidates so that the next paint uses the new value.
                Invalidate()
            End Set
        End Property

        <System.ComponentModel.Category("Appearance")> _
        Public Property BackgroundGradientColor2() As Color
            Get
                Return _color2
            End Get
            Set(ByVal Value As Color)
                _color2 = Value
                Invalidate()
            End Set
        End Property

        <System.ComponentModel.Category("Appearance")> _
        Public Property Caption() As String
            Get
                Return _caption
            End Get
            Set(ByVal Value As String)
                _caption = Value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim rect As Rectangle = Me.ClientRectangle
            ' An empty client area skips all drawing, since a LinearGradientBrush cannot be built
            ' on a zero-sized rectangle.
            If rect.Width > 0 AndAlso rect.Height > 0 Then
                Using brush As New System.Drawing.Drawing2D.LinearGradientBrush(rect, _color1, _color2, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
                    e.Graphics.FillRectangle(brush, rect)
                End Using
                ' This leaves a 4 px text margin on each side. For example, a 150 px wide control
                ' gives a 142 px text box starting at x = 4.
                rect.Inflate(-4, 0)
                TextRenderer.DrawText(e.Graphics, _caption, Me.Font, rect, Me.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            End If
            ' The base call comes after drawing, so Paint handlers draw on top of the gradient and
            ' caption.
            MyBase.OnPaint(e)
        End Sub

    End Class

End Namespace
