' Stand-in for ComponentOne's WinForms controls: the C1.Win.C1Command part (commands, links, main menu,
' tool bar, context menu, command holder and dock), written from the program's own use and built on
' Windows Forms' ToolStrip, MenuStrip and ContextMenuStrip.

Namespace Global.C1.Win.C1Command

    ''' <summary>Arguments of a command's Click.</summary>
    Public Class ClickEventArgs
        Inherits EventArgs

        Private ReadOnly _contextInfo As ContextInfo

        Friend Sub New(ByVal contextInfo As ContextInfo)
            _contextInfo = contextInfo
        End Sub

        ''' <summary>Where the context menu that ran the command was opened; Nothing elsewhere.</summary>
        Public ReadOnly Property ContextInfo() As ContextInfo
            Get
                Return _contextInfo
            End Get
        End Property
    End Class

    ''' <summary>The control that a context menu was opened for.</summary>
    Public Class ContextInfo
        Private ReadOnly _source As Control

        Friend Sub New(ByVal source As Control)
            _source = source
        End Sub

        Public ReadOnly Property Source() As Control
            Get
                Return _source
            End Get
        End Property
    End Class

    Public Delegate Sub ClickEventHandler(ByVal sender As Object, ByVal e As ClickEventArgs)

    ''' <summary>How a link shows on a tool bar; unset (0) means the bar's own choice.</summary>
    <Flags()> Public Enum ButtonLookFlags
        Text = 1
        Image = 2
        TextAndImage = 3
    End Enum

    ''' <summary>A command: its state, and the Click that its links raise.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class C1Command
        Inherits Component

        Private _name As String = ""
        Private _text As String = ""
        Private _toolTipText As String = ""
        Private _category As String = ""
        Private _image As Image
        Private _imageIndex As Integer = -1
        Private _enabled As Boolean = True
        Private _visible As Boolean = True
        Private _userData As Object
        Private _shortcut As Shortcut = Shortcut.None
        Private _showTextAsToolTip As Boolean = True
        Friend Holder As C1CommandHolder

        Public Event Click As ClickEventHandler
        Friend Event StateChanged As EventHandler

        Public Property Name() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property

        Public Property Text() As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                Changed()
            End Set
        End Property

        Public Property ToolTipText() As String
            Get
                Return _toolTipText
            End Get
            Set(ByVal value As String)
                _toolTipText = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Category() As String
            Get
                Return _category
            End Get
            Set(ByVal value As String)
                _category = value
            End Set
        End Property

        Public Property Image() As Image
            Get
                Return _image
            End Get
            Set(ByVal value As Image)
                _image = value
                Changed()
            End Set
        End Property

        Public Property ImageIndex() As Integer
            Get
                Return _imageIndex
            End Get
            Set(ByVal value As Integer)
                _imageIndex = value
                Changed()
            End Set
        End Property

        Public Property Enabled() As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                If _enabled <> value Then
                    _enabled = value
                    Changed()
                End If
            End Set
        End Property

        Public Property Visible() As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                If _visible <> value Then
                    _visible = value
                    Changed()
                End If
            End Set
        End Property

        Public Property UserData() As Object
            Get
                Return _userData
            End Get
            Set(ByVal value As Object)
                _userData = value
            End Set
        End Property

        Public Property Shortcut() As Shortcut
            Get
                Return _shortcut
            End Get
            Set(ByVal value As Shortcut)
                _shortcut = value
                Changed()
            End Set
        End Property

        Public Property ShowTextAsToolTip() As Boolean
            Get
                Return _showTextAsToolTip
            End Get
            Set(ByVal value As Boolean)
                _showTextAsToolTip = value
            End Set
        End Property

        ''' <summary>The command's picture: its own Image, else its ImageIndex in the holder's ImageList.</summary>
        Friend Function GetImage() As Image
            If _image IsNot Nothing Then Return _image
            If Holder IsNot Nothing AndAlso Holder.ImageList IsNot Nothing AndAlso _imageIndex >= 0 _
               AndAlso _imageIndex < Holder.ImageList.Images.Count Then
                Return Holder.ImageList.Images(_imageIndex)
            End If
            Return Nothing
        End Function

        Friend Sub Changed()
            RaiseEvent StateChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Runs the command as a click on one of its links does: only while it is enabled.</summary>
        Friend Sub PerformClick(Optional ByVal source As Control = Nothing)
            If _enabled Then OnClick(New ClickEventArgs(If(source Is Nothing, Nothing, New ContextInfo(source))))
        End Sub

        Protected Overridable Sub OnClick(ByVal e As ClickEventArgs)
            RaiseEvent Click(Me, e)
        End Sub
    End Class

    ''' <summary>A command that holds links: a sub-menu.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class C1CommandMenu
        Inherits C1Command

        Private WithEvents _links As New C1CommandLinks()

        Public Event Popup As EventHandler

        Public ReadOnly Property CommandLinks() As C1CommandLinks
            Get
                Return _links
            End Get
        End Property

        Friend Sub RaisePopup()
            RaiseEvent Popup(Me, EventArgs.Empty)
        End Sub

        Private Sub _links_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles _links.Changed
            Changed()
        End Sub
    End Class

    ''' <summary>A menu that pops up beside a control.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class C1ContextMenu
        Inherits C1CommandMenu

        ''' <summary>Shows the menu at a point given in the control's client coordinates.</summary>
        Public Sub ShowContextMenu(ByVal control As Control, ByVal pos As Point)
            RaisePopup()
            Dim strip As New ContextMenuStrip()
            Dim imageList As ImageList = If(Holder Is Nothing, Nothing, Holder.ImageList)
            If imageList IsNot Nothing Then strip.ImageScalingSize = imageList.ImageSize
            LinkItems.Fill(strip.Items, CommandLinks, False, control)
            AddHandler strip.Closed, Sub(s As Object, e As ToolStripDropDownClosedEventArgs)
                                         ' Disposed after the click has run.
                                         strip.BeginInvoke(New MethodInvoker(AddressOf strip.Dispose))
                                     End Sub
            strip.Show(control, pos)
        End Sub
    End Class

    ''' <summary>The common base of the links that show commands in menus and bars.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public MustInherit Class C1CommandLinkBase
        Inherits Component
    End Class

    ''' <summary>One place where a command shows: its own text, tool tip and delimiter.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class C1CommandLink
        Inherits C1CommandLinkBase

        Private WithEvents _command As C1Command
        Private _text As String = ""
        Private _toolTipText As String = ""
        Private _delimiter As Boolean
        Private _buttonLook As ButtonLookFlags
        Private _enabled As Boolean = True
        Private _visible As Boolean = True

        Friend Event Changed As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal command As C1Command)
            _command = command
        End Sub

        ''' <summary>Whether this link can be clicked: it and its command are enabled.</summary>
        Public Property Enabled() As Boolean
            Get
                Return _enabled AndAlso (_command Is Nothing OrElse _command.Enabled)
            End Get
            Set(ByVal value As Boolean)
                If _enabled <> value Then
                    _enabled = value
                    RaiseEvent Changed(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        ''' <summary>Whether this link shows: it and its command are visible.</summary>
        Public Property Visible() As Boolean
            Get
                Return _visible AndAlso (_command Is Nothing OrElse _command.Visible)
            End Get
            Set(ByVal value As Boolean)
                If _visible <> value Then
                    _visible = value
                    RaiseEvent Changed(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Public Property Command() As C1Command
            Get
                Return _command
            End Get
            Set(ByVal value As C1Command)
                _command = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The link's text; empty means the command's.</summary>
        Public Property Text() As String
            Get
                If _text = "" AndAlso _command IsNot Nothing Then Return _command.Text
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ToolTipText() As String
            Get
                If _toolTipText = "" AndAlso _command IsNot Nothing Then Return _command.ToolTipText
                Return _toolTipText
            End Get
            Set(ByVal value As String)
                _toolTipText = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Whether a separator stands before the link.</summary>
        Public Property Delimiter() As Boolean
            Get
                Return _delimiter
            End Get
            Set(ByVal value As Boolean)
                _delimiter = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ButtonLook() As ButtonLookFlags
            Get
                Return _buttonLook
            End Get
            Set(ByVal value As ButtonLookFlags)
                _buttonLook = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub _command_StateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _command.StateChanged
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The links of a menu or bar, in order.</summary>
    Public Class C1CommandLinks
        Inherits ObjectModel.Collection(Of C1CommandLink)

        Friend Event Changed As EventHandler

        Public Sub AddRange(ByVal links As C1CommandLinkBase())
            For Each link As C1CommandLinkBase In links
                Add(DirectCast(link, C1CommandLink))
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As C1CommandLink)
            MyBase.InsertItem(index, item)
            AddHandler item.Changed, AddressOf OnLinkChanged
            OnLinkChanged(item, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As C1CommandLink)
            RemoveHandler Me(index).Changed, AddressOf OnLinkChanged
            MyBase.SetItem(index, item)
            AddHandler item.Changed, AddressOf OnLinkChanged
            OnLinkChanged(item, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            RemoveHandler Me(index).Changed, AddressOf OnLinkChanged
            MyBase.RemoveItem(index)
            OnLinkChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each link As C1CommandLink In Me
                RemoveHandler link.Changed, AddressOf OnLinkChanged
            Next
            MyBase.ClearItems()
            OnLinkChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub OnLinkChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>What the items shown for these links are made of: which command each link has and
        ''' where separators stand. When it changes the items are made again, else only brought up to date.</summary>
        Friend Function Layout() As String
            Dim sb As New Text.StringBuilder()
            For Each link As C1CommandLink In Me
                sb.Append(If(link.Command Is Nothing, 0, Runtime.CompilerServices.RuntimeHelpers.GetHashCode(link.Command)))
                sb.Append(If(link.Delimiter, "|", ","))
            Next
            Return sb.ToString()
        End Function
    End Class

    ''' <summary>The commands of a holder.</summary>
    Public Class C1Commands
        Inherits ObjectModel.Collection(Of C1Command)

        Private ReadOnly _holder As C1CommandHolder

        Friend Sub New(ByVal holder As C1CommandHolder)
            _holder = holder
        End Sub

        Public Sub AddRange(ByVal commands As C1Command())
            For Each c As C1Command In commands
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As C1Command)
            MyBase.InsertItem(index, item)
            item.Holder = _holder
            item.Changed()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As C1Command)
            MyBase.SetItem(index, item)
            item.Holder = _holder
            item.Changed()
        End Sub
    End Class

    ''' <summary>Holds a form's commands, their images, and the context menus of its controls.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class C1CommandHolder
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _commands As C1Commands
        Private _imageList As ImageList
        Private _owner As Form
        Private _smoothImages As Boolean = True
        Private _autoSaveLayout As Boolean = True
        Private _stateUpdateOnIdle As Boolean = True
        Private ReadOnly _uiStrings As New C1.Win.C1Input.UIStringCollection()
        Private ReadOnly _contextMenus As New Dictionary(Of Control, C1ContextMenu)

        Public Sub New()
            _commands = New C1Commands(Me)
        End Sub

        Public ReadOnly Property Commands() As C1Commands
            Get
                Return _commands
            End Get
        End Property

        Public Property ImageList() As ImageList
            Get
                Return _imageList
            End Get
            Set(ByVal value As ImageList)
                _imageList = value
                For Each c As C1Command In _commands
                    c.Changed()
                Next
            End Set
        End Property

        Public Property Owner() As Form
            Get
                Return _owner
            End Get
            Set(ByVal value As Form)
                _owner = value
            End Set
        End Property

        ''' <summary>
        ''' This stub only stores this value and nothing reads it. A ComponentOne holder uses it to
        ''' smooth command images when it scales them.
        ''' </summary>
        Public Property SmoothImages() As Boolean
            Get
                Return _smoothImages
            End Get
            Set(ByVal value As Boolean)
                _smoothImages = value
            End Set
        End Property

        ''' <summary>
        ''' This stub only stores this value, so no tool bar layout is saved or restored. A
        ''' ComponentOne holder with this set saves the user's tool bar layout and brings it back.
        ''' </summary>
        Public Property AutoSaveLayout() As Boolean
            Get
                Return _autoSaveLayout
            End Get
            Set(ByVal value As Boolean)
                _autoSaveLayout = value
            End Set
        End Property

        Public Property StateUpdateOnIdle() As Boolean
            Get
                Return _stateUpdateOnIdle
            End Get
            Set(ByVal value As Boolean)
                _stateUpdateOnIdle = value
            End Set
        End Property

        Public ReadOnly Property UIStrings() As C1.Win.C1Input.UIStringCollection
            Get
                Return _uiStrings
            End Get
        End Property

        ''' <summary>Gives a control a context menu that a right click on it opens.</summary>
        Public Sub SetC1ContextMenu(ByVal control As Control, ByVal menu As C1ContextMenu)
            If _contextMenus.ContainsKey(control) Then
                RemoveHandler control.MouseUp, AddressOf Control_MouseUp
                _contextMenus.Remove(control)
            End If
            If menu Is Nothing Then Return
            _contextMenus(control) = menu
            AddHandler control.MouseUp, AddressOf Control_MouseUp
        End Sub

        Private Sub Control_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
            Dim menu As C1ContextMenu = Nothing
            If e.Button = MouseButtons.Right AndAlso _contextMenus.TryGetValue(DirectCast(sender, Control), menu) Then
                menu.ShowContextMenu(DirectCast(sender, Control), e.Location)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Turns links into ToolStrip items: menu items, tool bar buttons and separators.</summary>
    Friend Module LinkItems

        ''' <summary>Fills a menu's items from its links; the sub-menus fill again each time they open.</summary>
        Friend Sub Fill(ByVal items As ToolStripItemCollection, ByVal links As C1CommandLinks, ByVal toolBar As Boolean, Optional ByVal source As Control = Nothing)
            items.Clear()
            For Each link As C1CommandLink In links
                Dim cmd As C1Command = link.Command
                If cmd Is Nothing Then Continue For
                If link.Delimiter AndAlso items.Count > 0 Then
                    items.Add(New ToolStripSeparator() With {.Tag = link})
                End If
                items.Add(MakeItem(link, toolBar, source))
            Next
            Refresh(items, source)
        End Sub

        Private Function MakeItem(ByVal link As C1CommandLink, ByVal toolBar As Boolean, ByVal source As Control) As ToolStripItem
            Dim cmd As C1Command = link.Command
            Dim menu As C1CommandMenu = TryCast(cmd, C1CommandMenu)
            Dim item As ToolStripItem
            If toolBar Then
                If menu IsNot Nothing Then
                    Dim b As New ToolStripDropDownButton()
                    Fill(b.DropDownItems, menu.CommandLinks, False)
                    AddHandler b.DropDownOpening, Sub(s As Object, e As EventArgs)
                                                      menu.RaisePopup()
                                                      Fill(b.DropDownItems, menu.CommandLinks, False)
                                                  End Sub
                    ' A menu without links runs as a plain command.
                    AddHandler b.Click, Sub(s As Object, e As EventArgs)
                                            If menu.CommandLinks.Count = 0 Then RunCommand(DirectCast(s, ToolStripItem), link, Nothing)
                                        End Sub
                    item = b
                Else
                    item = New ToolStripButton()
                    AddHandler item.Click, Sub(s As Object, e As EventArgs) RunCommand(DirectCast(s, ToolStripItem), link, Nothing)
                End If
            Else
                Dim mi As New ToolStripMenuItem()
                If menu IsNot Nothing Then
                    Fill(mi.DropDownItems, menu.CommandLinks, False, source)
                    AddHandler mi.DropDownOpening, Sub(s As Object, e As EventArgs)
                                                       menu.RaisePopup()
                                                       Fill(mi.DropDownItems, menu.CommandLinks, False, source)
                                                   End Sub
                    ' A menu without links runs as a plain command.
                    AddHandler mi.Click, Sub(s As Object, e As EventArgs)
                                             If menu.CommandLinks.Count = 0 Then RunCommand(DirectCast(s, ToolStripItem), link, source)
                                         End Sub
                Else
                    AddHandler mi.Click, Sub(s As Object, e As EventArgs) RunCommand(DirectCast(s, ToolStripItem), link, source)
                End If
                item = mi
            End If
            item.Tag = link
            Return item
        End Function

        ''' <summary>Runs a link's command. A menu or tool bar takes no focus, so the input box being edited
        ''' first hands its value on to the record, as leaving it would.</summary>
        Private Sub RunCommand(ByVal item As ToolStripItem, ByVal link As C1CommandLink, ByVal source As Control)
            If Not link.Enabled Then Return
            Dim owner As ToolStrip = item.Owner
            While TypeOf owner Is ToolStripDropDown AndAlso DirectCast(owner, ToolStripDropDown).OwnerItem IsNot Nothing
                owner = DirectCast(owner, ToolStripDropDown).OwnerItem.Owner
            End While
            Dim form As Form = If(source IsNot Nothing, source.FindForm(), If(owner Is Nothing, Nothing, owner.FindForm()))
            If form IsNot Nothing AndAlso form.IsMdiContainer AndAlso form.ActiveMdiChild IsNot Nothing Then form = form.ActiveMdiChild
            Dim active As Control = If(form Is Nothing, Nothing, form.ActiveControl)
            While TypeOf active Is ContainerControl AndAlso DirectCast(active, ContainerControl).ActiveControl IsNot Nothing
                active = DirectCast(active, ContainerControl).ActiveControl
            End While
            Dim box As C1.Win.C1Input.C1TextBox = TryCast(active, C1.Win.C1Input.C1TextBox)
            ' Text that can't be read keeps the box, as it keeps the focus: the command doesn't run.
            If box IsNot Nothing AndAlso Not box.CommitText() Then Return
            link.Command.PerformClick(source)
        End Sub

        ''' <summary>Brings items up to date with their links' and commands' state.</summary>
        Friend Sub Refresh(ByVal items As ToolStripItemCollection, Optional ByVal source As Control = Nothing)
            Dim anyShown As Boolean = False
            For Each item As ToolStripItem In items
                Dim link As C1CommandLink = TryCast(item.Tag, C1CommandLink)
                If link Is Nothing OrElse link.Command Is Nothing Then Continue For
                Dim cmd As C1Command = link.Command
                Dim shown As Boolean = link.Visible
                If TypeOf item Is ToolStripSeparator Then
                    item.Available = shown AndAlso anyShown
                    Continue For
                End If
                item.Available = shown
                If shown Then anyShown = True
                item.Enabled = link.Enabled
                item.Text = link.Text
                Dim drop As ToolStripDropDownItem = TryCast(item, ToolStripDropDownItem)
                If drop IsNot Nothing AndAlso TypeOf cmd Is C1CommandMenu AndAlso drop.DropDownItems.Count = 0 Then
                    Fill(drop.DropDownItems, DirectCast(cmd, C1CommandMenu).CommandLinks, False, source)
                End If
                item.Image = cmd.GetImage()
                Dim tip As String = link.ToolTipText
                If tip = "" AndAlso cmd.ShowTextAsToolTip Then tip = link.Text.Replace("&", "")
                item.ToolTipText = tip
                Dim mi As ToolStripMenuItem = TryCast(item, ToolStripMenuItem)
                ' In this stub a shortcut works only through a menu item that shows the command. A
                ' command reached only from a tool bar, or from no link at all, gets no key. A
                ' ComponentOne holder handles its commands' shortcuts itself.
                If mi IsNot Nothing AndAlso cmd.Shortcut <> Shortcut.None Then mi.ShortcutKeys = CType(cmd.Shortcut, Keys)
                If Not TypeOf item Is ToolStripMenuItem Then
                    Dim look As ButtonLookFlags = link.ButtonLook
                    If look = 0 Then look = If(item.Image Is Nothing, ButtonLookFlags.Text, ButtonLookFlags.Image)
                    Select Case look
                        Case ButtonLookFlags.Text : item.DisplayStyle = ToolStripItemDisplayStyle.Text
                        Case ButtonLookFlags.Image : item.DisplayStyle = ToolStripItemDisplayStyle.Image
                        Case Else : item.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    End Select
                End If
            Next
        End Sub
    End Module

    ''' <summary>A form's main menu bar.</summary>
    <ToolboxItem(False)>
    Public Class C1MainMenu
        Inherits MenuStrip

        Private WithEvents _links As New C1CommandLinks()
        Private _holder As C1CommandHolder
        Private _built As String

        Public Sub New()
            Dock = DockStyle.Top
        End Sub

        Public Property CommandHolder() As C1CommandHolder
            Get
                Return _holder
            End Get
            Set(ByVal value As C1CommandHolder)
                _holder = value
                Rebuild()
            End Set
        End Property

        Public ReadOnly Property CommandLinks() As C1CommandLinks
            Get
                Return _links
            End Get
        End Property

        Private Sub Rebuild()
            LinkItems.Fill(Items, _links, False)
            _built = _links.Layout()
        End Sub

        Private Sub _links_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles _links.Changed
            If _built <> _links.Layout() Then
                Rebuild()
            Else
                LinkItems.Refresh(Items)
            End If
        End Sub
    End Class

    ''' <summary>A tool bar of command buttons.</summary>
    <ToolboxItem(False)>
    Public Class C1ToolBar
        Inherits ToolStrip

        Private WithEvents _links As New C1CommandLinks()
        Private _holder As C1CommandHolder
        Private _minButtonSize As Integer
        Private _movable As Boolean = True
        Private _built As String

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Dock = DockStyle.None
            GripStyle = ToolStripGripStyle.Hidden
        End Sub

        Public Property CommandHolder() As C1CommandHolder
            Get
                Return _holder
            End Get
            Set(ByVal value As C1CommandHolder)
                _holder = value
                Rebuild()
            End Set
        End Property

        Public ReadOnly Property CommandLinks() As C1CommandLinks
            Get
                Return _links
            End Get
        End Property

        Public Property MinButtonSize() As Integer
            Get
                Return _minButtonSize
            End Get
            Set(ByVal value As Integer)
                _minButtonSize = value
                Rebuild()
            End Set
        End Property

        ''' <summary>
        ''' This stub only stores this value, and the constructor hides the grip, so a user can
        ''' never drag the bar. A movable ComponentOne tool bar can be dragged to another dock or
        ''' floated.
        ''' </summary>
        Public Property Movable() As Boolean
            Get
                Return _movable
            End Get
            Set(ByVal value As Boolean)
                _movable = value
            End Set
        End Property

        Private Sub Rebuild()
            LinkItems.Fill(Items, _links, True)
            _built = _links.Layout()
            SizeButtons()
        End Sub

        Private Sub _links_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles _links.Changed
            If _built <> _links.Layout() Then
                Rebuild()
            Else
                LinkItems.Refresh(Items)
                SizeButtons()
            End If
        End Sub

        ''' <summary>Pictures at the holder's image size; buttons at least MinButtonSize square.</summary>
        Private Sub SizeButtons()
            If _holder IsNot Nothing AndAlso _holder.ImageList IsNot Nothing Then ImageScalingSize = _holder.ImageList.ImageSize
            If _minButtonSize <= 0 Then Return
            For Each item As ToolStripItem In Items
                If TypeOf item Is ToolStripSeparator Then Continue For
                item.AutoSize = True
                Dim preferred As Size = item.GetPreferredSize(Size.Empty)
                item.AutoSize = False
                item.Size = New Size(Math.Max(preferred.Width, _minButtonSize), Math.Max(preferred.Height, _minButtonSize - 4))
            Next
        End Sub
    End Class

    ''' <summary>The strip along a form's edge that tool bars sit in.</summary>
    <ToolboxItem(False)>
    Public Class C1CommandDock
        Inherits Panel
        Implements ISupportInitialize

        Private _id As Integer

        ''' <summary>
        ''' In this stub the dock is a plain Panel docked at the top, and Id is only stored. Unlike
        ''' the ComponentOne dock, it does not arrange or wrap the tool bars placed in it, and it
        ''' does not let users move them between docks.
        ''' </summary>
        Public Sub New()
            Dock = DockStyle.Top
        End Sub

        Public Property Id() As Integer
            Get
                Return _id
            End Get
            Set(ByVal value As Integer)
                _id = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
