' Stand-in for DevComponents.DotNetBar (not available here): the bar manager, balloon tips, super
' tooltips and tab items.
' The manager loads its context menus and bars from its definition: DefinitionName names an XML file
' in the program's folder, <definition><menu name="..."><item name="..."/>...</menu>
' <bar name="..."><item name="..."/><combo name="..."/>...</bar></definition>; each menu is a
' ButtonItem in ContextMenus whose SubItems are its items, each bar a Bar in Bars, shown in the top
' dock site with a button for each item (Text = Name).
Namespace DevComponents.DotNetBar

    Public Class DotNetBarManager
        Inherits System.ComponentModel.Component
        Implements IItemHost

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
            ContextMenus = New SubItemsCollection(Nothing, Me)
        End Sub

        ''' <summary>Raised when an item of the context menus (or of their sub items) is clicked; sender is the item.</summary>
        Public Event ItemClick As EventHandler
        Public Event ItemTextChanged As EventHandler

        ''' <summary>Popup menus by Name: a ButtonItem whose SubItems are the menu's items.</summary>
        Public ReadOnly Property ContextMenus As SubItemsCollection
        Public ReadOnly Property Bars As New BarsCollection()
        Public ReadOnly Property AutoDispatchShortcuts As New List(Of eShortcut)
        Private _definitionName As String

        Public Property DefinitionName As String
            Get
                Return _definitionName
            End Get
            Set(ByVal value As String)
                _definitionName = value
                Dim file As String = IO.Path.Combine(Application.StartupPath, value)
                If Not IO.File.Exists(file) Then Return
                For Each menu As Xml.XmlElement In LoadXml(file).SelectNodes("/definition/menu")
                    Dim popup As New ButtonItem With {.Name = menu.GetAttribute("name"), .Text = menu.GetAttribute("name")}
                    For Each entry As Xml.XmlElement In menu.SelectNodes("item")
                        popup.SubItems.Add(New ButtonItem With {.Name = entry.GetAttribute("name"), .Text = entry.GetAttribute("name")})
                    Next
                    ContextMenus.Add(popup)
                Next
                For Each node As Xml.XmlElement In LoadXml(file).SelectNodes("/definition/bar")
                    Dim bar As New Bar(Me) With {.Name = node.GetAttribute("name"), .Dock = DockStyle.Fill}
                    Dim strip As New ToolStrip()
                    For Each entry As Xml.XmlElement In node.SelectNodes("item|combo")
                        Dim item As BaseItem = If(entry.Name = "combo", DirectCast(New ComboBoxItem(), BaseItem), New ButtonItem())
                        item.Name = entry.GetAttribute("name")
                        item.Text = item.Name
                        bar.Items.Add(item)
                        If TypeOf item Is ButtonItem Then strip.Items.Add(ItemViews.MakeStripButton(item))
                    Next
                    bar.Controls.Add(strip)
                    Bars.Add(bar)
                Next
            End Set
        End Property

        Private Shared Function LoadXml(ByVal file As String) As Xml.XmlDocument
            Dim doc As New Xml.XmlDocument()
            doc.Load(file)
            Return doc
        End Function
        Public Property ParentForm As Form
        Public Property Style As eDotNetBarStyle
        Public Property ShowShortcutKeysInToolTips As Boolean
        Public Property ThemeAware As Boolean
        Public Property LeftDockSite As DockSite
        Public Property RightDockSite As DockSite
        Private _topDockSite As DockSite

        ''' <summary>The definition's bars show in the top dock site.</summary>
        Public Property TopDockSite As DockSite
            Get
                Return _topDockSite
            End Get
            Set(ByVal value As DockSite)
                _topDockSite = value
                For Each bar As Bar In Bars
                    value.Controls.Add(bar)
                Next
            End Set
        End Property
        Public Property BottomDockSite As DockSite

        ''' <summary>A right click on the control pops up the context menu of that name.</summary>
        Public Sub SetContextMenuEx(ByVal control As Control, ByVal menuName As String)
            AddHandler control.MouseUp, Sub(s, e)
                                            Dim menu As PopupItem = TryCast(ContextMenus(menuName), PopupItem)
                                            If e.Button = MouseButtons.Right AndAlso menu IsNot Nothing Then menu.PopupMenu(control.PointToScreen(e.Location))
                                        End Sub
        End Sub

        Friend Sub OnItemClick(ByVal item As BaseItem)
            RaiseEvent ItemClick(item, EventArgs.Empty)
        End Sub

        Private Sub ItemChanged(ByVal item As BaseItem) Implements IItemHost.ItemChanged
        End Sub
    End Class

    Public Class BarsCollection
        Inherits System.Collections.ObjectModel.Collection(Of Bar)

        ''' <summary>The bar of that Name, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Bar
            Get
                For Each b As Bar In Me
                    If b.Name = name Then Return b
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>Keeps a caption and a text per control and shows them as the control's tooltip while Enabled.</summary>
    Public Class BalloonTip
        Inherits System.ComponentModel.Component

        Private ReadOnly _tip As New ToolTip()
        Private ReadOnly _captions As New Dictionary(Of Control, String)
        Private ReadOnly _texts As New Dictionary(Of Control, String)
        Private _enabled As Boolean = True

        Public Property AlertAnimation As eAlertAnimation
        Public Property CaptionIcon As Icon

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                _tip.Active = value
            End Set
        End Property

        Public Sub SetBalloonCaption(ByVal control As Control, ByVal caption As String)
            _captions(control) = caption
            ShowTip(control)
        End Sub

        Public Sub SetBalloonText(ByVal control As Control, ByVal text As String)
            _texts(control) = text
            ShowTip(control)
        End Sub

        Private Sub ShowTip(ByVal control As Control)
            Dim caption As String = Nothing, text As String = Nothing
            _captions.TryGetValue(control, caption)
            _texts.TryGetValue(control, text)
            _tip.SetToolTip(control, If(String.IsNullOrEmpty(caption), text, caption & vbCrLf & text))
        End Sub
    End Class

    Public Class SuperTooltipInfo
        Public Sub New(ByVal headerText As String, ByVal footerText As String, ByVal bodyText As String, ByVal bodyImage As Image, ByVal footerImage As Image, ByVal color As eTooltipColor)
            Me.HeaderText = headerText
            Me.Color = color
        End Sub
        Public Property HeaderText As String
        Public Property Color As eTooltipColor
    End Class

    Public Class SuperTooltip
        Inherits System.ComponentModel.Component

        Private ReadOnly _tooltips As New Dictionary(Of BaseItem, SuperTooltipInfo)

        Public Property DefaultFont As Font
        Public Property DefaultTooltipSettings As SuperTooltipInfo
        Public Property MinimumTooltipSize As Size

        Public Sub SetSuperTooltip(ByVal item As BaseItem, ByVal info As SuperTooltipInfo)
            _tooltips(item) = info
        End Sub
    End Class

    Public Class TabItem
        Inherits System.ComponentModel.Component

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property AttachedControl As Control
        Public Property Name As String
        Public Property Text As String
    End Class

End Namespace
