' Stand-in for DevComponents.DotNetBar (not available here): the style objects the designers set.
' Their properties are plain properties: the stand-in controls keep them and draw in plain WinForms.
Namespace DevComponents.DotNetBar

    ''' <summary>One stop of a background gradient.</summary>
    Public Class BackgroundColorBlend
        Public Sub New(ByVal color As Color, ByVal position As Single)
            Me.Color = color
            Me.Position = position
        End Sub
        Public Property Color As Color
        Public Property Position As Single
    End Class

    Public Class BackgroundColorBlendCollection
        Inherits System.Collections.ObjectModel.Collection(Of BackgroundColorBlend)
        Public Sub AddRange(ByVal blends As BackgroundColorBlend())
            For Each b As BackgroundColorBlend In blends
                Add(b)
            Next
        End Sub
    End Class

    ''' <summary>Style of ribbon parts (Style, BackgroundStyle, TitleStyle ...).</summary>
    Public Class ElementStyle
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public ReadOnly Property BackColorBlend As New BackgroundColorBlendCollection()
        Public Property BackColorGradientAngle As Integer
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property BorderColor As Color
        Public Property BorderColor2 As Color
        Public Property BorderColorLight As Color
        Public Property BorderColorLight2 As Color
        Public Property BorderRightColor As Color
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property CornerTypeTopLeft As eCornerType
        Public Property CornerTypeTopRight As eCornerType
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property PaddingTop As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColor As Color
    End Class

    ''' <summary>A colour given directly or by a part of the colour scheme.</summary>
    Public Class ColorEx
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>Style of the expandable panel and its title.</summary>
    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New ColorEx()
        Public ReadOnly Property BackColor2 As New ColorEx()
        Public ReadOnly Property BorderColor As New ColorEx()
        Public ReadOnly Property ForeColor As New ColorEx()
        Public Property BackgroundImage As Image
        Public Property BackgroundImagePosition As eBackgroundImagePosition
        Public Property Border As eBorderType
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property Font As Font
        Public Property GradientAngle As Integer
    End Class

    ''' <summary>
    ''' This stub keeps only this one property; DotNetBar's ColorScheme also holds the scheme's
    ''' colours, such as the bar background.
    ''' </summary>
    Public Class ColorScheme
        Public Property DockSiteBackColorGradientAngle As Integer
    End Class

End Namespace
