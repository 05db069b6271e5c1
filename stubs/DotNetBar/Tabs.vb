' Stands in for the DevComponents control library: the tab control with its tabs and panels.
Imports System.ComponentModel

Namespace DotNetBar
    Public Class SuperTabItem
        Inherits BaseItem

        Friend Header As Button

        Public Property AttachedControl As Control
        Public Property GlobalItem As Boolean

        Protected Friend Overrides Sub OnChanged()
            If Header IsNot Nothing Then Header.Text = Text
        End Sub
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
        Public Property TabItem As SuperTabItem
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem()
        Public ReadOnly Property MenuBox As New BaseItem()
    End Class

    ' A column of tab buttons at the left; the selected tab's attached panel is the one shown.
    Public Class SuperTabControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly strip As New FlowLayoutPanel With {.Dock = DockStyle.Left, .Width = 134, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
        Private initializing As Boolean
        Private _selected As Integer = -1

        Public ReadOnly Property Tabs As SubItemsCollection
        Public ReadOnly Property ControlBox As New SuperTabControlBox()
        ''' <summary>
        ''' ReorderTabsEnabled is never read, so tabs cannot be dragged into a new order as the
        ''' library allows.
        ''' </summary>
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font
        ''' <summary>
        ''' TabAlignment is never read, so the strip always stays at the left, whereas the library
        ''' puts the tabs on the side it names.
        ''' </summary>
        Public Property TabAlignment As eTabStripAlignment
        Public Property TabHorizontalSpacing As Integer
        Public Property TabVerticalSpacing As Integer
        Public Property TabLayoutType As eSuperTabLayoutType
        Public Property TabStyle As eSuperTabStyle

        Public Sub New()
            Tabs = New SubItemsCollection(Nothing, Me, AddressOf BuildTabs)
            Me.Controls.Add(strip)
        End Sub

        Public Property SelectedTabIndex As Integer
            Get
                Return _selected
            End Get
            Set(value As Integer)
                _selected = value
                ShowSelected()
            End Set
        End Property

        ' Keeps the strip docked before the fill-docked panels.
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control IsNot strip Then strip.SendToBack()
        End Sub

        Private Sub BuildTabs()
            If initializing Then Return
            strip.Controls.Clear()
            For Each tab As SuperTabItem In Tabs.OfType(Of SuperTabItem)()
                Dim item = tab
                Dim b As New Button With {.Text = tab.Text, .Size = New Size(strip.Width - 8, 30), .FlatStyle = FlatStyle.Flat}
                AddHandler b.Click, Sub() SelectedTabIndex = Tabs.IndexOf(item)
                tab.Header = b
                strip.Controls.Add(b)
            Next
            ShowSelected()
        End Sub

        Private Sub ShowSelected()
            If initializing Then Return
            For i = 0 To Tabs.Count - 1
                Dim tab = TryCast(Tabs(i), SuperTabItem)
                If tab Is Nothing Then Continue For
                If tab.AttachedControl IsNot Nothing Then tab.AttachedControl.Visible = (i = _selected)
                If tab.Header IsNot Nothing Then tab.Header.Font = If(i = _selected, If(SelectedTabFont, Font), If(TabFont, Font))
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            BuildTabs()
        End Sub
    End Class
End Namespace
