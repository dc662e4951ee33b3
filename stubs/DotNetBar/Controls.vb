' Stand-in for DevComponents.DotNetBar (not available here): the ribbon form, the ribbon with its
' tabs and panels, ribbon bars, bars and dock sites, the expandable panel and splitter, ButtonX.
' Drawn with plain WinForms: the ribbon shows a strip of tab headers (and its quick toolbar items)
' and the panel of the checked tab; a ribbon bar lays its items out as real buttons that raise the
' items' Click. Style properties are kept, not drawn.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' Nothing is added to Form, so the window keeps the standard system frame and caption, unlike
    ''' the library's ribbon form, which draws its own Office-style frame around the ribbon.
    ''' </summary>
    Public Class Office2007RibbonForm
        Inherits Form
    End Class

    Public Class RibbonControl
        Inherits Control
        Implements IItemHost

        Private ReadOnly _strip As New ToolStrip()
        Private _dirty As Boolean = True

        Public Sub New()
            Items = New SubItemsCollection(Nothing, Me)
            QuickToolbarItems = New SubItemsCollection(Nothing, Me)
            _strip.AutoSize = False
            _strip.Dock = DockStyle.None
            _strip.GripStyle = ToolStripGripStyle.Hidden
            _strip.ShowItemToolTips = False
            _strip.SetBounds(0, 0, Width, 25)
            Controls.Add(_strip)
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
        Public ReadOnly Property QuickToolbarItems As SubItemsCollection
        ''' <summary>
        ''' TabGroups and CaptionVisible are only kept here: no contextual tab group headers and no
        ''' form caption are drawn in this ribbon, unlike the library's ribbon, which draws them.
        ''' </summary>
        Public ReadOnly Property TabGroups As New List(Of RibbonTabItemGroup)
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public Property CaptionVisible As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property TabGroupHeight As Integer
        Public Property TabGroupsVisible As Boolean

        ''' <summary>Below the strip of tab headers: where the docked panels go.</summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r As Rectangle = MyBase.DisplayRectangle
                If _strip Is Nothing Then Return r
                Return New Rectangle(r.X, r.Y + _strip.Height, r.Width, Math.Max(0, r.Height - _strip.Height))
            End Get
        End Property

        ''' <summary>The views are made anew after the click (or other event) that changed an item.</summary>
        Private Sub ItemChanged(ByVal item As BaseItem) Implements IItemHost.ItemChanged
            _dirty = True
            UpdatePanels()
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf PerformLayout))
        End Sub

        Friend Sub UncheckOtherTabs(ByVal checkedTab As RibbonTabItem)
            For Each tab As RibbonTabItem In Tabs()
                If tab IsNot checkedTab Then tab.Checked = False
            Next
        End Sub

        Private Function Tabs() As List(Of RibbonTabItem)
            Dim result As New List(Of RibbonTabItem)
            For Each item As BaseItem In Items
                If TypeOf item Is RibbonTabItem Then result.Add(DirectCast(item, RibbonTabItem))
            Next
            Return result
        End Function

        ''' <summary>Shows the panel of the checked tab and hides every other ribbon panel.</summary>
        Private Sub UpdatePanels()
            Dim shown As RibbonPanel = Nothing
            For Each tab As RibbonTabItem In Tabs()
                If tab.Checked Then shown = tab.Panel
            Next
            For Each c As Control In Controls
                If TypeOf c Is RibbonPanel Then c.Visible = c Is shown
            Next
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            If _dirty Then BuildStrip()
            _strip.Width = ClientSize.Width
            MyBase.OnLayout(e)
        End Sub

        ''' <summary>The quick toolbar items (an item with sub items drops them down), then a button per tab.</summary>
        Private Sub BuildStrip()
            _dirty = False
            _strip.Items.Clear()
            For Each item As BaseItem In QuickToolbarItems
                If Not item.Visible Then Continue For
                Dim view As ToolStripItem
                If item.SubItems.Count > 0 Then
                    Dim drop As New ToolStripDropDownButton(item.Text, item.DisplayImage())
                    ItemViews.AddMenuItems(drop.DropDownItems, item.SubItems)
                    view = drop
                Else
                    view = ItemViews.MakeStripButton(item)
                End If
                view.Name = item.Name
                view.Tag = item
                _strip.Items.Add(view)
            Next
            If _strip.Items.Count > 0 Then _strip.Items.Add(New ToolStripSeparator())
            For Each tab As RibbonTabItem In Tabs()
                If tab.Visible Then _strip.Items.Add(ItemViews.MakeStripButton(tab))
            Next
        End Sub
    End Class

    Public Class RibbonPanel
        Inherits Panel
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle()
    End Class

    ''' <summary>A group of the ribbon: its items become buttons (large ones; an item container's items
    ''' small ones in a column or row), its Text is the title at the bottom.</summary>
    Public Class RibbonBar
        Inherits Control
        Implements IItemHost

        Private Const TitleHeight As Integer = 17
        Private ReadOnly _views As New List(Of Control)
        Private _dirty As Boolean = True
        Private _scale As Single = 1.0!

        Public Sub New()
            Items = New SubItemsCollection(Nothing, Me)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public ReadOnly Property BackgroundMouseOverStyle As New ElementStyle()
        Public ReadOnly Property TitleStyle As New ElementStyle()
        Public ReadOnly Property TitleStyleMouseOver As New ElementStyle()
        ''' <summary>
        ''' AutoOverflowEnabled and DialogLauncherVisible are only stored: this bar never collapses
        ''' into an overflow button and draws no dialog launcher, unlike the library's RibbonBar.
        ''' </summary>
        Public Property AutoOverflowEnabled As Boolean
        Public Property DialogLauncherVisible As Boolean
        Public Property MaximumOverflowTextLength As Integer
        Public Property Style As eDotNetBarStyle

        Private Sub ItemChanged(ByVal item As BaseItem) Implements IItemHost.ItemChanged
            _dirty = True
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf PerformLayout))
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            If _dirty Then BuildViews()
            MyBase.OnLayout(e)
        End Sub

        ''' <summary>Makes the buttons; when their natural widths do not fit the bar they are narrowed alike.</summary>
        Private Sub BuildViews()
            _dirty = False
            SuspendLayout()
            Dim natural As Integer = PlaceItems(1.0!)
            Dim room As Integer = ClientSize.Width - 3
            For Each item As BaseItem In Items
                If item.Visible Then room -= 2
            Next
            ' Where the library collapses a crowded ribbon bar, this stub narrows every button by
            ' one factor instead. A natural width of 300 in a room of 200 gives a factor of 0.667,
            ' and each button keeps at least 24 pixels.
            If natural > room AndAlso natural > 0 Then PlaceItems(CSng(Math.Max(room, 1) / natural))
            ResumeLayout(False)
            Invalidate()
        End Sub

        ''' <summary>Places the views of all items with widths times scale; returns the width they take.</summary>
        Private Function PlaceItems(ByVal scale As Single) As Integer
            For Each v As Control In _views
                Controls.Remove(v)
                v.Dispose()
            Next
            _views.Clear()
            _scale = scale
            Dim x As Integer = 3, total As Integer = 0
            Dim height As Integer = Math.Max(24, ClientSize.Height - TitleHeight - 4)
            For Each item As BaseItem In Items
                If Not item.Visible Then Continue For
                Dim w As Integer = PlaceItem(item, x, 2, height, True).Width
                x += w + 2
                total += w
            Next
            Return total
        End Function

        ''' <summary>Places the view(s) of the item at x, y and returns the size they take.</summary>
        Private Function PlaceItem(ByVal item As BaseItem, ByVal x As Integer, ByVal y As Integer, ByVal height As Integer, ByVal large As Boolean) As Size
            Dim container As ItemContainer = TryCast(item, ItemContainer)
            If container Is Nothing Then
                Dim view As Button = ItemViews.MakeButton(item, large, height, Font)
                view.Width = Math.Max(24, CInt(view.Width * _scale))
                view.Location = New Point(x, y)
                Controls.Add(view)
                _views.Add(view)
                Return view.Size
            End If
            Dim vertical As Boolean = container.LayoutOrientation = eOrientation.Vertical
            Dim first As Integer = _views.Count
            Dim cx As Integer = x, cy As Integer = y, w As Integer = 0, h As Integer = 0
            For Each child As BaseItem In container.SubItems
                If Not child.Visible Then Continue For
                Dim s As Size = PlaceItem(child, cx, cy, 22, False)
                If vertical Then
                    cy += s.Height + 1
                    w = Math.Max(w, s.Width)
                    h = cy - y
                Else
                    cx += s.Width + 1
                    w = cx - x
                    h = Math.Max(h, s.Height)
                End If
            Next
            If vertical Then
                For i As Integer = first To _views.Count - 1
                    _views(i).Width = w
                Next
            End If
            Return New Size(w, h)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim title As New Rectangle(0, ClientSize.Height - TitleHeight, ClientSize.Width, TitleHeight)
            TextRenderer.DrawText(e.Graphics, Text, Font, title, SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub
    End Class

    Public Class Bar
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New()
            Me.New(Nothing)
        End Sub

        ''' <summary>A bar whose items raise the host manager's ItemClick.</summary>
        Friend Sub New(ByVal host As IItemHost)
            Items = New SubItemsCollection(Nothing, host)
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
        Public Property AlwaysDisplayDockTab As Boolean
        Public Property BarType As eBarType
        ''' <summary>
        ''' The dock permissions are only stored: this bar can't be dragged, undocked or docked to
        ''' another site, unlike the library's Bar.
        ''' </summary>
        Public Property CanDockLeft As Boolean = True
        Public Property CanDockRight As Boolean = True
        Public Property CanDockTab As Boolean = True
        Public Property CanDockTop As Boolean = True
        Public Property CanReorderTabs As Boolean = True
        Public Property CanUndock As Boolean = True
        Public Property GrabHandleStyle As eGrabHandleStyle
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

    Public Class DockSite
        Inherits Control
        Public Property NeedsLayout As Boolean
    End Class

    ''' <summary>A panel with a title bar (TitleText) above its docked controls.</summary>
    Public Class ExpandablePanel
        Inherits Panel

        Private _titleText As String = ""
        Private _titleHeight As Integer = 26

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        ''' <summary>
        ''' ExpandButtonVisible is only stored: no expand button is drawn in the title bar and the
        ''' panel can't be collapsed, unlike the library's ExpandablePanel.
        ''' </summary>
        Public Property ExpandButtonVisible As Boolean = True
        Public ReadOnly Property Style As New ItemStyle()
        Public ReadOnly Property TitleStyle As New ItemStyle()

        Public Property TitleText As String
            Get
                Return _titleText
            End Get
            Set(ByVal value As String)
                _titleText = value
                Invalidate()
            End Set
        End Property

        Public Property TitleHeight As Integer
            Get
                Return _titleHeight
            End Get
            Set(ByVal value As Integer)
                _titleHeight = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r As Rectangle = MyBase.DisplayRectangle
                Return New Rectangle(r.X, r.Y + _titleHeight, r.Width, Math.Max(0, r.Height - _titleHeight))
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim title As New Rectangle(0, 0, ClientSize.Width, _titleHeight)
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, title)
            TextRenderer.DrawText(e.Graphics, _titleText, If(TitleStyle.Font, Font), title, SystemColors.ActiveCaptionText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    ''' <summary>A splitter; with ExpandActionDoubleClick a double click hides or shows the ExpandableControl.</summary>
    Public Class ExpandableSplitter
        Inherits Splitter

        Public Property ExpandableControl As Control
        Public Property ExpandActionDoubleClick As Boolean
        Public Property Style As eSplitterStyle
        Public Property BackColor2 As Color
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property ExpandFillColor As Color
        Public Property ExpandFillColorSchemePart As eColorSchemePart
        Public Property ExpandLineColor As Color
        Public Property ExpandLineColorSchemePart As eColorSchemePart
        Public Property GripDarkColor As Color
        Public Property GripDarkColorSchemePart As eColorSchemePart
        Public Property GripLightColor As Color
        Public Property GripLightColorSchemePart As eColorSchemePart
        Public Property HotBackColor As Color
        Public Property HotBackColorSchemePart As eColorSchemePart
        Public Property HotBackColor2 As Color
        Public Property HotBackColor2SchemePart As eColorSchemePart
        Public Property HotExpandFillColor As Color
        Public Property HotExpandFillColorSchemePart As eColorSchemePart
        Public Property HotExpandLineColor As Color
        Public Property HotExpandLineColorSchemePart As eColorSchemePart
        Public Property HotGripDarkColor As Color
        Public Property HotGripDarkColorSchemePart As eColorSchemePart
        Public Property HotGripLightColor As Color
        Public Property HotGripLightColorSchemePart As eColorSchemePart

        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            MyBase.OnDoubleClick(e)
            If ExpandActionDoubleClick AndAlso ExpandableControl IsNot Nothing Then ExpandableControl.Visible = Not ExpandableControl.Visible
        End Sub
    End Class

    Public Class ButtonX
        Inherits Button
        Public ReadOnly Property ColorScheme As New ColorScheme()
    End Class

    Partial Friend Module ItemViews

        ''' <summary>A button for a ribbon bar item: large (picture above the text) or small.</summary>
        Friend Function MakeButton(ByVal item As BaseItem, ByVal large As Boolean, ByVal height As Integer, ByVal font As Font) As Button
            Dim view As New Button With {.Name = item.Name, .Tag = item, .Text = item.Text, .Image = item.DisplayImage(), .AutoEllipsis = True}
            Dim textWidth As Integer = TextRenderer.MeasureText(item.Text, font).Width
            If large Then
                view.TextImageRelation = TextImageRelation.ImageAboveText
                view.Size = New Size(Math.Max(56, textWidth + 12), height)
            Else
                view.TextImageRelation = TextImageRelation.ImageBeforeText
                view.TextAlign = ContentAlignment.MiddleLeft
                view.ImageAlign = ContentAlignment.MiddleLeft
                view.Size = New Size(textWidth + 16 + If(view.Image Is Nothing, 0, view.Image.Width + 4), height)
            End If
            Dim button As ButtonItem = TryCast(item, ButtonItem)
            If button IsNot Nothing AndAlso button.Checked Then view.BackColor = SystemColors.GradientActiveCaption
            AddHandler view.Click, Sub(s, e) ClickView(item, view)
            Return view
        End Function

        ''' <summary>A strip button for a ribbon tab or a quick toolbar item.</summary>
        Friend Function MakeStripButton(ByVal item As BaseItem) As ToolStripButton
            Dim view As New ToolStripButton(item.Text, item.DisplayImage()) With {.Name = item.Name, .Tag = item}
            Dim button As ButtonItem = TryCast(item, ButtonItem)
            If button IsNot Nothing Then view.Checked = button.Checked
            AddHandler view.Click, Sub(s, e) item.RaiseClick()
            Return view
        End Function

        ''' <summary>An item with sub items shows them below its view; any other raises Click.</summary>
        Private Sub ClickView(ByVal item As BaseItem, ByVal view As Control)
            Dim popup As PopupItem = TryCast(item, PopupItem)
            If popup IsNot Nothing AndAlso item.SubItems.Count > 0 Then
                popup.PopupMenu(view.PointToScreen(New Point(0, view.Height)))
            Else
                item.RaiseClick()
            End If
        End Sub

    End Module

End Namespace
