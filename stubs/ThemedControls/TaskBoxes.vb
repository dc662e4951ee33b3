' Stand-in for SteepValley.Windows.Forms.ThemedControls (not available here): the task box (a panel
' under a header that collapses to the header and expands again) and the letter box (a panel between
' a header band and a footer band). ThemeFormat's colours, fonts and chevron pictures are plain
' properties; the boxes draw with the ones they need.
Namespace SteepValley.Windows.Forms.ThemedControls

    Public Enum ThemeStyle
        Aero
        Hybrid
        Olive
    End Enum

    Public Class ThemeFormat
        Public Property BodyColor As Color = SystemColors.Control
        Public Property BodyFont As Font
        Public Property BodyTextColor As Color = SystemColors.ControlText
        Public Property BorderColor As Color = SystemColors.ControlDark
        Public Property TopBodyColor As Color = SystemColors.Control
        Public Property BottomBodyColor As Color = SystemColors.Control
        Public Property FooterColor As Color = SystemColors.ActiveCaption
        Public Property HeaderColor As Color = SystemColors.ActiveCaption
        Public Property LeftHeaderColor As Color = Color.White
        Public Property RightHeaderColor As Color = SystemColors.InactiveCaption
        Public Property HeaderFont As Font
        Public Property HeaderTextFont As Font
        Public Property HeaderTextColor As Color = SystemColors.ControlText
        Public Property HeaderTextHighlightColor As Color = SystemColors.HotTrack
        Public Property ChevronDown As Bitmap
        Public Property ChevronDownHighlight As Bitmap
        Public Property ChevronUp As Bitmap
        Public Property ChevronUpHighlight As Bitmap
    End Class

    ''' <summary>A panel with a header (icon, HeaderText, chevron). Collapse() or a click on the header
    ''' shrinks it to the header; a click on the header of a collapsed box expands it again.</summary>
    Public Class XPTaskBox
        Inherits Panel

        Private Const HeaderHeight As Integer = 30
        Private _headerText As String = ""
        Private _icon As Icon
        Private _collapsed As Boolean
        Private _expandedHeight As Integer

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Theme As ThemeStyle
        Public ReadOnly Property ThemeFormat As New ThemeFormat()

        Public Property HeaderText As String
            Get
                Return _headerText
            End Get
            Set(ByVal value As String)
                _headerText = value
                Invalidate()
            End Set
        End Property

        Public Property Icon As Icon
            Get
                Return _icon
            End Get
            Set(ByVal value As Icon)
                _icon = value
                Invalidate()
            End Set
        End Property

        Public Sub Collapse()
            If _collapsed Then Return
            _expandedHeight = Height
            _collapsed = True
            Height = HeaderHeight
            Invalidate()
        End Sub

        Private Sub Expand()
            If Not _collapsed Then Return
            _collapsed = False
            Height = _expandedHeight
            Invalidate()
        End Sub

        ''' <summary>While collapsed the controls keep their places (hidden below the header).</summary>
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            If Not _collapsed Then MyBase.OnLayout(e)
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Y >= HeaderHeight Then Return
            If _collapsed Then Expand() Else Collapse()
        End Sub

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Using body As New SolidBrush(ThemeFormat.BodyColor)
                e.Graphics.FillRectangle(body, ClientRectangle)
            End Using
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim f As ThemeFormat = ThemeFormat
            Dim header As New Rectangle(0, 0, ClientSize.Width, HeaderHeight)
            If header.Width <= 0 Then Return
            Using brush As New Drawing2D.LinearGradientBrush(header, f.LeftHeaderColor, f.RightHeaderColor, Drawing2D.LinearGradientMode.Horizontal)
                e.Graphics.FillRectangle(brush, header)
            End Using
            Dim x As Integer = 6
            If _icon IsNot Nothing Then
                e.Graphics.DrawIcon(_icon, New Rectangle(4, 3, 24, 24))
                x = 32
            End If
            Dim chevron As Bitmap = If(_collapsed, f.ChevronDown, f.ChevronUp)
            Dim textRect As New Rectangle(x, 0, Math.Max(0, header.Width - x - 26), HeaderHeight)
            TextRenderer.DrawText(e.Graphics, _headerText, If(f.HeaderFont, Font), textRect, f.HeaderTextColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Dim chevronRect As New Rectangle(header.Width - 24, 5, 20, 20)
            If chevron IsNot Nothing Then
                e.Graphics.DrawImage(chevron, chevronRect)
            Else
                TextRenderer.DrawText(e.Graphics, If(_collapsed, "v", "^"), Font, chevronRect, f.HeaderTextColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, f.BorderColor, ButtonBorderStyle.Solid)
        End Sub
    End Class

    ''' <summary>A panel drawn with a header band (its Padding.Top high) over a body gradient and a
    ''' footer band (its Padding.Bottom high).</summary>
    Public Class XPLetterBox
        Inherits Panel

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Theme As ThemeStyle
        Public ReadOnly Property ThemeFormat As New ThemeFormat()

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim f As ThemeFormat = ThemeFormat
            Dim r As Rectangle = ClientRectangle
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Using body As New Drawing2D.LinearGradientBrush(r, f.TopBodyColor, f.BottomBodyColor, Drawing2D.LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(body, r)
            End Using
            Using header As New SolidBrush(f.HeaderColor), footer As New SolidBrush(f.FooterColor)
                e.Graphics.FillRectangle(header, 0, 0, r.Width, Padding.Top)
                e.Graphics.FillRectangle(footer, 0, r.Height - Padding.Bottom, r.Width, Padding.Bottom)
            End Using
            TextRenderer.DrawText(e.Graphics, Text, If(f.HeaderTextFont, Font), New Rectangle(8, 0, r.Width - 16, Padding.Top), f.HeaderTextColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

End Namespace
