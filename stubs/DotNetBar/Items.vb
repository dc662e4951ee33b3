' Stand-in for DevComponents.DotNetBar (not available here): the items (buttons, containers,
' ribbon tabs) that ribbon bars, the ribbon and the bar manager hold. An item raises Click
' (RaiseClick); a click of an item held, directly or through its parents, by a DotNetBarManager's
' ContextMenus also raises that manager's ItemClick with the item as sender.
Namespace DevComponents.DotNetBar

    ''' <summary>What holds a top-level collection of items and is told when one changes.</summary>
    Friend Interface IItemHost
        Sub ItemChanged(ByVal item As BaseItem)
    End Interface

    Public Class BaseItem
        Inherits System.ComponentModel.Component

        Private _text As String = ""
        Private _visible As Boolean = True
        Private _parent As BaseItem

        Public Sub New()
            SubItems = New SubItemsCollection(Me, Nothing)
        End Sub

        Public Property Name As String
        Public Property BeginGroup As Boolean
        Public ReadOnly Property SubItems As SubItemsCollection
        ''' <summary>The item whose SubItems hold this one.</summary>
        Public ReadOnly Property Parent As BaseItem
            Get
                Return _parent
            End Get
        End Property
        ''' <summary>The control or manager whose item collection holds this item (top level only).</summary>
        Friend Property Host As IItemHost

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                NotifyChanged()
            End Set
        End Property

        ''' <summary>The item's Text: ProcessMenuCommand matches a clicked item by its string form.</summary>
        Public Overrides Function ToString() As String
            Return Text
        End Function

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                NotifyChanged()
            End Set
        End Property

        Public Event Click As EventHandler

        ''' <summary>Clicks the item as a mouse click on it does.</summary>
        Public Sub RaiseClick()
            OnClick(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnClick(ByVal e As EventArgs)
            RaiseEvent Click(Me, e)
            Dim manager As DotNetBarManager = TryCast(RootHost(), DotNetBarManager)
            If manager IsNot Nothing Then manager.OnItemClick(Me)
        End Sub

        Friend Function RootHost() As IItemHost
            Dim item As BaseItem = Me
            While item.Parent IsNot Nothing
                item = item.Parent
            End While
            Return item.Host
        End Function

        Friend Sub SetParent(ByVal parent As BaseItem, ByVal host As IItemHost)
            _parent = parent
            Me.Host = host
        End Sub

        Friend Sub NotifyChanged()
            Dim host As IItemHost = RootHost()
            If host IsNot Nothing Then host.ItemChanged(Me)
        End Sub

        ''' <summary>The picture a view of the item shows.</summary>
        Friend Overridable Function DisplayImage() As Image
            Return Nothing
        End Function
    End Class

    Public Class SubItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseItem)

        Private ReadOnly _parent As BaseItem
        Private ReadOnly _host As IItemHost

        Friend Sub New(ByVal parent As BaseItem, ByVal host As IItemHost)
            _parent = parent
            _host = host
        End Sub

        Public Sub AddRange(ByVal items As BaseItem())
            For Each item As BaseItem In items
                Add(item)
            Next
        End Sub

        ''' <summary>The item of that Name, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As BaseItem
            Get
                For Each i As BaseItem In Me
                    If i.Name = name Then Return i
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
            MyBase.InsertItem(index, item)
            item.SetParent(_parent, _host)
            item.NotifyChanged()
        End Sub
    End Class

    Public Class PopupItem
        Inherits BaseItem

        Private _menu As ContextMenuStrip

        ''' <summary>Shows the sub items as a context menu at the screen point.</summary>
        Public Sub PopupMenu(ByVal screenPoint As Point)
            If _menu Is Nothing Then _menu = New ContextMenuStrip()
            _menu.Items.Clear()
            ItemViews.AddMenuItems(_menu.Items, SubItems)
            _menu.Show(screenPoint)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _menu IsNot Nothing Then _menu.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class ButtonItem
        Inherits PopupItem

        Private _checked As Boolean
        Private _image As Image
        Private _icon As Icon

        ''' <summary>
        ''' In this stub these are plain stored properties: a click raises Click (and the manager's
        ''' ItemClick) but does not expand the sub items, whatever AutoExpandOnClick holds.
        ''' </summary>
        Public Property AutoExpandOnClick As Boolean
        Public Property Displayed As Boolean
        Public Property ShowSubItems As Boolean = True
        Public Property ButtonStyle As eButtonStyle
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property ImagePosition As eImagePosition
        Public Property PopupType As ePopupType
        Public Property ImageFixedSize As Size
        Public Property ImagePaddingHorizontal As Integer
        Public Property ImagePaddingVertical As Integer
        Public Property SubItemsExpandWidth As Integer

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(ByVal value As Boolean)
                If _checked = value Then Return
                _checked = value
                OnCheckedChanged()
                NotifyChanged()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(ByVal value As Image)
                _image = value
                NotifyChanged()
            End Set
        End Property

        Public Property Icon As Icon
            Get
                Return _icon
            End Get
            Set(ByVal value As Icon)
                _icon = value
                NotifyChanged()
            End Set
        End Property

        Protected Overridable Sub OnCheckedChanged()
        End Sub

        Friend Overrides Function DisplayImage() As Image
            If _image IsNot Nothing Then Return _image
            If _icon IsNot Nothing Then Return _icon.ToBitmap()
            Return Nothing
        End Function
    End Class

    Public Class ItemContainer
        Inherits BaseItem
        ''' <summary>
        ''' In this stub the layout properties are only stored and no code here reads them; a menu
        ''' view shows the container as its sub items after a separator rather than laying them out.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public Property HorizontalItemAlignment As eHorizontalItemsAlignment
        Public Property ItemSpacing As Integer
        Public Property LayoutOrientation As eOrientation
        Public Property MinimumSize As Size
    End Class

    ''' <summary>A tab of the ribbon: checking it (or clicking it) shows its Panel and hides the others.</summary>
    Public Class RibbonTabItem
        Inherits ButtonItem

        Private _panel As RibbonPanel

        Public Property Panel As RibbonPanel
            Get
                Return _panel
            End Get
            Set(ByVal value As RibbonPanel)
                _panel = value
                NotifyChanged()
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            Checked = True
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged()
            Dim ribbon As RibbonControl = TryCast(RootHost(), RibbonControl)
            If Checked AndAlso ribbon IsNot Nothing Then ribbon.UncheckOtherTabs(Me)
        End Sub
    End Class

    Public Class RibbonTabItemGroup
        Public Property Color As eRibbonTabGroupColor
        Public Property GroupTitle As String
        Public ReadOnly Property Style As New ElementStyle()
    End Class

    Public Class ComboBoxItem
        Inherits BaseItem
        Public Property SelectedIndex As Integer = -1
        Public ReadOnly Property Items As New List(Of Object)
    End Class

    ''' <summary>Makes plain WinForms views (menu items) of items.</summary>
    Partial Friend Module ItemViews

        ''' <summary>Adds a menu item for each visible item; containers add their sub items, after a separator.</summary>
        Friend Sub AddMenuItems(ByVal target As ToolStripItemCollection, ByVal items As SubItemsCollection)
            For Each item As BaseItem In items
                If Not item.Visible Then Continue For
                If (item.BeginGroup OrElse TypeOf item Is ItemContainer) AndAlso target.Count > 0 AndAlso Not TypeOf target(target.Count - 1) Is ToolStripSeparator Then
                    target.Add(New ToolStripSeparator())
                End If
                If TypeOf item Is ItemContainer Then
                    AddMenuItems(target, item.SubItems)
                    Continue For
                End If
                Dim view As New ToolStripMenuItem(item.Text, item.DisplayImage()) With {.Name = item.Name, .Tag = item}
                Dim button As ButtonItem = TryCast(item, ButtonItem)
                If button IsNot Nothing Then view.Checked = button.Checked
                If item.SubItems.Count > 0 Then
                    AddMenuItems(view.DropDownItems, item.SubItems)
                Else
                    Dim clicked As BaseItem = item
                    AddHandler view.Click, Sub(s, e) clicked.RaiseClick()
                End If
                target.Add(view)
            Next
        End Sub

    End Module

End Namespace
