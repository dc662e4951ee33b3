' A Windows Forms user control that draws a horizontal progress bar with a border and a caption.
' The Minimum, Maximum and Value setters clamp the three integers against each other, and every
' property setter asks for a repaint. OnPaint fills a share of the client width equal to (val -
' min) / (max - min), then calls one of two border routines, and each of those also draws the
' caption. With BorderStyle.None neither routine runs, so no caption appears. The Value setter
' repaints only the strip between the old and new fill widths rather than the whole control.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Runtime.InteropServices

Namespace AppearanceClass

    ''' <summary>
    ''' The toolbox shows the standard ProgressBar icon for this control, and the constructor
    ''' validates the license through the provider named here.
    ''' </summary>
    <LicenseProvider(GetType(ManifestLicenseProvider)), ToolboxBitmap(GetType(ProgressBar))> _
    Public Class ProgressPane
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' min, max and val hold the range and the current position. The setters clamp val into the
        ''' range, but they do not stop min from exceeding max when Minimum is set above the current
        ''' Maximum.
        ''' </summary>
        Private min As Integer = 0
        Private max As Integer = 100
        Private val As Integer = 0
        Private barColor As Color = Color.Blue
        Private strCaption As String = ""

        Private _BorderStyle As BorderStyle = BorderStyle.Fixed3D
        Private _BorderColor As Color = Color.DarkGray
        Private strTextAlign As ContentAlignment = ContentAlignment.MiddleCenter

        ''' <summary>
        ''' Holds the license returned by validation, and stays Nothing when validation throws.
        ''' </summary>
        Private licenseCheck As License = Nothing

        Public Sub New()
            MyBase.New()

            'This call is required by the Windows.Forms Form Designer.
            InitializeComponent()
            ' Any exception from license validation is swallowed, so the control is still
            ' constructed and licenseCheck remains Nothing.
            Try
                licenseCheck = LicenseManager.Validate(GetType(ProgressPane), Me)
            Catch
            End Try
        End Sub

        <Category("Custom")> _
        <Description("Border style that is drawn around control.")> _
        Public Property Border() As BorderStyle
            Get
                Return _BorderStyle
            End Get
            Set(ByVal Value As BorderStyle)
                _BorderStyle = Value
                ' The whole control is repainted because the border runs along every edge.
                Invalidate()
            End Set
        End Property
        <Description("Border color used to draw fixed single border.")> _
        <Category("Custom")> _
        Public Property BorderColor() As Color
            Get
                Return _BorderColor
            End Get
            Set(ByVal Value As Color)
                _BorderColor = Value
                Invalidate()
            End Set
        End Property

        <Category("Custom"), Description("The minimum value for progress.")> _
        Public Property Minimum() As Integer
            Get
                Return min
            End Get
            Set(ByVal Value As Integer)
                ' Negative minimums are raised to zero, so this setter alone never makes min
                ' negative.
                If Value < 0 Then
                    min = 0
                Else
                    min = Value
                End If

                ' Only val is pulled up to the new minimum. max is left unchanged, even if it is
                ' now below min.
                If val < min Then
                    val = min
                End If
                Invalidate()
            End Set
        End Property

        <Category("Custom"), Description("The maximum value for progress.")> _
        Public Property Maximum() As Integer
            Get
                Return max
            End Get
            Set(ByVal Value As Integer)
                ' Lowering Maximum below min drags min down with it. For example, min 20 with
                ' Maximum set to 10 gives min 10 and max 10. This path can leave min negative.
                If Value < min Then
                    min = Value
                End If

                max = Value

                ' Keeps val within the new upper bound, e.g. val 80 becomes 50 when Maximum is set
                ' to 50.
                If val > max Then
                    val = max
                End If
                Invalidate()
            End Set
        End Property

        <Category("Custom"), Description("The value used to generate progress based on the maximum value.")> _
        Public Property Value() As Integer
            Get
                Return val
            End Get
            Set(ByVal Value As Integer)
                ' The previous value is kept so the setter can work out which strip of the bar
                ' actually changed.
                Dim oldValue As Integer = val
                ' Make sure that the value does not stray outside the valid range.
                If Value < min Then
                    val = min
                Else
                    If Value > max Then
                        val = max
                    Else
                        val = Value
                    End If
                End If

                ' Invalidate only the changed area.
                Dim newValueRect As Rectangle = ClientRectangle
                ' Both rectangles start as the full client area and only their widths are scaled.
                ' With min 0, max 100 and a width of 200, moving from 30 to 55 gives widths 60 and
                ' 110. When max equals min the fraction is forced to 0, which avoids dividing by
                ' zero.
                Dim prevValueRect As Rectangle = ClientRectangle

                ' Use a new value to calculate the rectangle for progress.
                newValueRect.Width = _
                    CInt(newValueRect.Width * _
                         CDec(If(max = min, 0, (val - min) / (max - min))))

                ' Use an old value to calculate the rectangle for progress.
                prevValueRect.Width = _
                    CInt(prevValueRect.Width * _
                         CDec(If(max = min, 0, (oldValue - min) / (max - min))))

                ' Calculate the invalidated rectangle.
                Dim invalidatedRect As New Rectangle()
                ' The strip starts at the narrower width and spans the difference, so the example
                ' above invalidates X 60, width 50. An unchanged value gives width 0 and repaints
                ' nothing.
                If newValueRect.Width > prevValueRect.Width Then
                    invalidatedRect.X = prevValueRect.Size.Width
                    invalidatedRect.Width = newValueRect.Width - prevValueRect.Width
                Else
                    invalidatedRect.X = newValueRect.Size.Width
                    invalidatedRect.Width = prevValueRect.Width - newValueRect.Width
                End If
                ' Y stays 0 from the default Rectangle, and the strip covers the full control
                ' height.
                invalidatedRect.Height = Height
                ' Invalidate the intersection region only.
                Invalidate(invalidatedRect)
            End Set
        End Property

        <Category("Custom"), Description("Color of the progress bar.")> _
        Public Property ProgressBarColor() As Color
            Get
                Return barColor
            End Get
            Set(ByVal Value As Color)
                barColor = Value
                Invalidate()
            End Set
        End Property

        <Category("Custom"), Description("Caption to be displayed in the progress bar.")> _
        Public Property Caption() As String
            Get
                Return strCaption
            End Get
            Set(ByVal Value As String)
                strCaption = Value
                Invalidate()
            End Set
        End Property

        <Category("Appearance"), Description("Determines the alignment of text within the popup.")> _
        Public Property TextAlign() As ContentAlignment
            Get
                Return strTextAlign
            End Get
            Set(ByVal Value As ContentAlignment)
                strTextAlign = Value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' The fill width, the border lines and the caption position all depend on the client size,
        ''' so a resize repaints everything.
        ''' </summary>
        Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
            Invalidate()
            MyBase.OnResize(e)
        End Sub  'OnResize

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            Dim gr As Graphics = e.Graphics
            Dim bar As New SolidBrush(barColor)
            ' Uses the same fraction as the Value setter, so the painted fill lines up with the
            ' strip that setter invalidated.
            Dim percent As New Decimal(If(max = min, 0, (val - min) / (max - min)))
            Dim rect As Rectangle = ClientRectangle

            ' A 200-pixel-wide control at fraction 0.55 fills 110 pixels from the left edge. The
            ' unfilled remainder is left to the control's background painting.
            rect.Width = CInt(rect.Width * percent)
            gr.FillRectangle(bar, rect)
            ' The caption is drawn only inside these two routines, so the border style also
            ' decides whether the caption is shown.
            If _BorderStyle = BorderStyle.Fixed3D Then
                Draw3DBorder(gr)
            ElseIf _BorderStyle = BorderStyle.FixedSingle Then
                DrawFixedBorder(gr)
            End If
            bar.Dispose()
        End Sub  'OnPaint

        ''' <summary>
        ''' Draws a sunken edge with dark lines on the top and left and light lines on the bottom
        ''' and right, then draws the caption.
        ''' </summary>
        Private Sub Draw3DBorder(ByVal g As Graphics)
            Dim pDark As Pen = New Pen(Color.FromKnownColor(KnownColor.ControlDark))
            Dim pLight As Pen = New Pen(Color.FromKnownColor(KnownColor.ControlLight))
            ' The right and bottom lines sit at Width - 1 and Height - 1 because those are the
            ' last visible pixel columns and rows of the client area.
            Dim offset As Integer = 1

            ' Draw Dark Lines
            g.DrawLine(pDark, New Point(ClientRectangle.Left, ClientRectangle.Top), _
                 New Point(ClientRectangle.Width - offset, ClientRectangle.Top))
            g.DrawLine(pDark, New Point(ClientRectangle.Left, ClientRectangle.Top), _
                 New Point(ClientRectangle.Left, ClientRectangle.Height - offset))

            ' Draw Light Lines
            g.DrawLine(pLight, New Point(ClientRectangle.Left, ClientRectangle.Height - offset), _
                 New Point(ClientRectangle.Width - offset, ClientRectangle.Height - offset))
            g.DrawLine(pLight, New Point(ClientRectangle.Width - offset, ClientRectangle.Top), _
                 New Point(ClientRectangle.Width - offset, ClientRectangle.Height - offset))


            ' The border pens are released before the caption is measured and drawn.
            pDark.Dispose()
            pLight.Dispose()

            Dim len As Single
            Dim strLen As Single
            ' len is the font's line height and strLen is the caption's measured width. Centring
            ' subtracts these from the client size and halves the result, e.g. width 200 with a
            ' 60-pixel caption gives X 70.
            len = Font.GetHeight(g)
            strLen = g.MeasureString(Caption, Font).Width

            ' The pen is used only for its Brush, which paints the caption in ForeColor.
            Dim p As New Pen(ForeColor)

            ' Each alignment maps to a fixed point. Left and top use 0, right and bottom subtract
            ' the caption size, and centre and middle halve the leftover space.
            If TextAlign = ContentAlignment.BottomCenter Then
                g.DrawString(Caption, Font, p.Brush, New PointF((ClientRectangle.Width - strLen) / 2, ClientRectangle.Height - len))
            ElseIf TextAlign = ContentAlignment.BottomLeft Then
                g.DrawString(Caption, Font, p.Brush, New PointF(0, ClientRectangle.Height - len))
            ElseIf TextAlign = ContentAlignment.BottomRight Then
                g.DrawString(Caption, Font, p.Brush, New PointF(ClientRectangle.Width - strLen, ClientRectangle.Height - len))
            ElseIf TextAlign = ContentAlignment.MiddleCenter Then
                g.DrawString(Caption, Font, p.Brush, New PointF((ClientRectangle.Width - strLen) / 2, (ClientRectangle.Height - len) / 2))
            ElseIf TextAlign = ContentAlignment.MiddleLeft Then
                g.DrawString(Caption, Font, p.Brush, New PointF(0, (ClientRectangle.Height - len) / 2))
            ElseIf TextAlign = ContentAlignment.MiddleRight Then
                g.DrawString(Caption, Font, p.Brush, New PointF(ClientRectangle.Width - strLen, (ClientRectangle.Height - len) / 2))
            ElseIf TextAlign = ContentAlignment.TopCenter Then
                g.DrawString(Caption, Font, p.Brush, New PointF((ClientRectangle.Width - strLen) / 2, 0))
            ElseIf TextAlign = ContentAlignment.TopLeft Then
                g.DrawString(Caption, Font, p.Brush, New PointF(0, 0))
            ElseIf TextAlign = ContentAlignment.TopRight Then
                g.DrawString(Caption, Font, p.Brush, New PointF(ClientRectangle.Width - strLen, 0))
            End If
            ' Releases the caption pen once the text has been drawn.
            p.Dispose()
        End Sub  'Draw3DBorder

        ''' <summary>
        ''' Draws a one-pixel outline in BorderColor along all four edges, then lays out the caption
        ''' with the same alignment rules as Draw3DBorder.
        ''' </summary>
        Private Sub DrawFixedBorder(ByVal g As Graphics)
            Dim penBD As Pen = New Pen(_BorderColor)
            Dim offset As Integer = 1

            ' Draw Borders
            g.DrawLine(penBD, New Point(ClientRectangle.Left, ClientRectangle.Top), _
                 New Point(ClientRectangle.Width - offset, ClientRectangle.Top))
            g.DrawLine(penBD, New Point(ClientRectangle.Left, ClientRectangle.Top), _
                 New Point(ClientRectangle.Left, ClientRectangle.Height - offset))
            g.DrawLine(penBD, New Point(ClientRectangle.Left, ClientRectangle.Height - offset), _
                 New Point(ClientRectangle.Width - offset, ClientRectangle.Height - offset))
            g.DrawLine(penBD, New Point(ClientRectangle.Width - offset, ClientRectangle.Top), _
                 New Point(ClientRectangle.Width - offset, ClientRectangle.Height - offset))

            penBD.Dispose()

            Dim len As Single
            Dim strLen As Single
            ' Vertical placement matches the 3D routine. For example, a height of 30 with a
            ' 14-pixel font puts middle-aligned text at Y 8, and bottom-aligned text at Y 16.
            len = Font.GetHeight(g)
            strLen = g.MeasureString(Caption, Font).Width

            Dim p As New Pen(ForeColor)

            If TextAlign = ContentAlignment.BottomCenter Then
                g.DrawString(Caption, Font, p.Brush, New PointF((ClientRectangle.Width - strLen) / 2, ClientRectangle.Height - len))
            ElseIf TextAlign = ContentAlignment.BottomLeft Then
                g.DrawString(Caption, Font, p.Brush, New PointF(0, ClientRectangle.Height - len))
            ElseIf TextAlign = ContentAlignment.BottomRight Then
                g.DrawString(Caption, Font, p.Brush, New PointF(ClientRectangle.Width - strLen, ClientRectangle.Height - len))
            ElseIf TextAlign = ContentAlignment.MiddleCenter Then
                g.DrawString(Caption, Font, p.Brush, New PointF((ClientRectangle.Width - strLen) / 2, (ClientRectangle.Height - len) / 2))
            ElseIf TextAlign = ContentAlignment.MiddleLeft Then
                g.DrawString(Caption, Font, p.Brush, New PointF(0, (ClientRectangle.Height - len) / 2))
            ElseIf TextAlign = ContentAlignment.MiddleRight Then
                g.DrawString(Caption, Font, p.Brush, New PointF(ClientRectangle.Width - strLen, (ClientRectangle.Height - len) / 2))
            ElseIf TextAlign = ContentAlignment.TopCenter Then
                g.DrawString(Caption, Font, p.Brush, New PointF((ClientRectangle.Width - strLen) / 2, 0))
            ElseIf TextAlign = ContentAlignment.TopLeft Then
                g.DrawString(Caption, Font, p.Brush, New PointF(0, 0))
            ElseIf TextAlign = ContentAlignment.TopRight Then
                g.DrawString(Caption, Font, p.Brush, New PointF(ClientRectangle.Width - strLen, 0))
            End If
            ' Releases the pen whose brush coloured the caption.
            p.Dispose()
        End Sub  'DrawFixedBorder


    End Class

End Namespace
