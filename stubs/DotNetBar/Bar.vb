' Stands in for the DevComponents control library: items, Bar and ItemPanel.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DotNetBar
    Public Class BaseItem
        Inherits Component

        Private _text As String = ""
        Private _enabled As Boolean = True
        Friend Parent As BaseItem
        Friend Host As Control

        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public ReadOnly Property SubItems As SubItemsCollection

        Public Sub New()
            SubItems = New SubItemsCollection(Me, Nothing, Nothing)
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                OnChanged()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                OnChanged()
            End Set
        End Property

        ' Lets the control that shows the item redraw it.
        Protected Friend Overridable Sub OnChanged()
            Dim root As BaseItem = Me
            While root.Parent IsNot Nothing
                root = root.Parent
            End While
            If root.Host IsNot Nothing Then root.Host.Invalidate()
        End Sub
    End Class

    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)

        Private ReadOnly owner As BaseItem
        Private ReadOnly host As Control
        Private ReadOnly changed As Action

        Friend Sub New(owner As BaseItem, host As Control, changed As Action)
            Me.owner = owner
            Me.host = host
            Me.changed = changed
        End Sub

        Public Sub AddRange(items As BaseItem())
            For Each item As BaseItem In items
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            item.Parent = owner
            item.Host = host
            If changed IsNot Nothing Then changed()
            If owner IsNot Nothing Then owner.OnChanged()
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem

        Private _checked As Boolean
        Private _mark As String = ""
        Private tool As ToolStripItem
        Private showText As Boolean

        Public Event Click As EventHandler

        Public ReadOnly Property Shortcuts As New List(Of eShortcut)
        ''' <summary>
        ''' KeyTips and SymbolColor are only stored here; in DotNetBar they show key tips and colour
        ''' the item's symbol.
        ''' </summary>
        Public Property Tooltip As String = ""
        Public Property KeyTips As String = ""
        Public Property SymbolColor As Color
        Public Property AutoExpandOnClick As Boolean
        Public Property BeginGroup As Boolean
        Public Property ButtonStyle As eButtonStyle
        Public Property Image As Image

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                OnChanged()
            End Set
        End Property

        Public Property NotificationMarkText As String
            Get
                Return _mark
            End Get
            Set(value As String)
                _mark = If(value, "")
                OnChanged()
            End Set
        End Property

        ' Raises Click as a click on the shown item does.
        Public Sub PerformClick()
            If Enabled Then RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Protected Friend Overrides Sub OnChanged()
            If tool IsNot Nothing Then Apply()
        End Sub

        ' A top-level item with sub-items drops them down (AutoExpandOnClick) or is a split button.
        Friend Function CreateTool(top As Boolean) As ToolStripItem
            If Not top Then
                Dim menu As New ToolStripMenuItem()
                Bar.Fill(menu.DropDownItems, SubItems, False)
                tool = menu
            ElseIf SubItems.Count = 0 Then
                tool = New ToolStripButton()
            ElseIf AutoExpandOnClick Then
                Dim drop As New ToolStripDropDownButton()
                Bar.Fill(drop.DropDownItems, SubItems, False)
                tool = drop
            Else
                Dim split As New ToolStripSplitButton()
                Bar.Fill(split.DropDownItems, SubItems, False)
                AddHandler split.ButtonClick, Sub() PerformClick()
                tool = split
            End If
            If SubItems.Count = 0 Then AddHandler tool.Click, Sub() PerformClick()
            showText = Not top OrElse ButtonStyle = eButtonStyle.ImageAndText OrElse Image Is Nothing
            Apply()
            Return tool
        End Function

        ' The notification mark shows as a badge "(n)" after the text.
        Private Sub Apply()
            ' Markup tags are removed and the text is shown plain, whereas DotNetBar renders the
            ' markup's formatting.
            Dim shown = If(showText, Markup.Strip(Text), "")
            If _mark <> "" Then shown = (shown & " (" & _mark & ")").Trim()
            tool.Text = shown
            tool.DisplayStyle = If(shown = "", ToolStripItemDisplayStyle.Image, ToolStripItemDisplayStyle.ImageAndText)
            tool.Image = Image
            tool.ToolTipText = Tooltip
            tool.Enabled = Enabled
            tool.Visible = Visible
            If TypeOf tool Is ToolStripButton Then DirectCast(tool, ToolStripButton).Checked = _checked
            If TypeOf tool Is ToolStripMenuItem Then DirectCast(tool, ToolStripMenuItem).Checked = _checked
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem
        Public Property BorderSide As eBorderSide
        Public Property ImageTextSpacing As Integer
    End Class

    Public Class ItemContainer
        Inherits BaseItem
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public ReadOnly Property TitleStyle As New ElementStyle()
        Public Property ItemSpacing As Integer
        Public Property TitleText As String = ""
    End Class

    Public Class ControlContainerItem
        Inherits BaseItem
        Public Property AllowItemResize As Boolean
        Public Property MenuVisibility As eMenuVisibility
    End Class

    ' Shows its button items as a tool strip.
    Public Class Bar
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly strip As New ToolStrip()
        Private initializing As Boolean

        Public ReadOnly Property Items As SubItemsCollection
        ''' <summary>
        ''' These settings are only stored in this stub; in DotNetBar they change how the bar is
        ''' drawn and laid out.
        ''' </summary>
        Public Property AntiAlias As Boolean
        Public Property FadeEffect As Boolean
        Public Property GrabHandleStyle As eGrabHandleStyle
        Public Property IsMaximized As Boolean
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            Items = New SubItemsCollection(Nothing, Me, AddressOf Rebuild)
            strip.Dock = DockStyle.Fill
            strip.GripStyle = ToolStripGripStyle.Hidden
            strip.ImageScalingSize = New Size(24, 24)
            Me.Controls.Add(strip)
        End Sub

        Private Sub Rebuild()
            If initializing Then Return
            strip.Items.Clear()
            Fill(strip.Items, Items, True)
        End Sub

        Friend Shared Sub Fill(target As ToolStripItemCollection, items As IEnumerable(Of BaseItem), top As Boolean)
            ' Only ButtonItems reach the strip, so a LabelItem or container placed in a Bar shows
            ' nothing here, while DotNetBar displays them.
            For Each item As ButtonItem In items.OfType(Of ButtonItem)()
                If item.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(item.CreateTool(top))
            Next
        End Sub

        ' Finds the item of any bar under root whose Shortcuts hold the key.
        Friend Shared Function FindShortcut(root As Control, key As Keys) As ButtonItem
            For Each c As Control In root.Controls
                Dim found = If(TypeOf c Is Bar, FindShortcut(DirectCast(c, Bar).Items, key), FindShortcut(c, key))
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

        Private Shared Function FindShortcut(items As IEnumerable(Of BaseItem), key As Keys) As ButtonItem
            For Each item As BaseItem In items
                Dim button = TryCast(item, ButtonItem)
                If button IsNot Nothing AndAlso button.Shortcuts.Contains(CType(key, eShortcut)) Then Return button
                Dim found = FindShortcut(item.SubItems, key)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            Rebuild()
        End Sub
    End Class

    ' Shows its items' texts one line each; an item container gives a title line and a line of its items.
    Public Class ItemPanel
        Inherits Control

        Public ReadOnly Property Items As SubItemsCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        ''' <summary>
        ''' Only stored here; in DotNetBar these set the panel's layout, drag and drop and
        ''' dialog-key handling.
        ''' </summary>
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property FitButtonsToContainerWidth As Boolean
        Public Property ItemSpacing As Integer
        Public Property LayoutOrientation As eOrientation
        Public Property LicenseKey As String

        Public Sub New()
            Items = New SubItemsCollection(Nothing, Me, AddressOf Invalidate)
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        ''' <summary>
        ''' Only label texts, container titles and container sub-item texts become plain lines. A
        ''' button placed directly in the panel is not drawn, and nothing reacts to clicks, unlike
        ''' DotNetBar's ItemPanel, which shows interactive items.
        ''' </summary>
        Friend Function Lines() As List(Of String)
            Dim result As New List(Of String)
            For Each item As BaseItem In Items
                Dim box = TryCast(item, ItemContainer)
                If box Is Nothing Then
                    If TypeOf item Is LabelItem Then result.Add(Markup.Strip(item.Text))
                    Continue For
                End If
                If box.TitleText <> "" Then result.Add(box.TitleText)
                If box.SubItems.Count > 0 Then result.Add(String.Join("  ", box.SubItems.Select(Function(s) Markup.Strip(s.Text))))
            Next
            Return result
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim y = 2
            For Each line As String In Lines()
                TextRenderer.DrawText(e.Graphics, line, Font, New Point(4, y), ForeColor)
                y += Font.Height + ItemSpacing
            Next
        End Sub
    End Class
End Namespace
