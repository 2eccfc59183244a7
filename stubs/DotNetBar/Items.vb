' Stand-in for DevComponents DotNetBar's items (BaseItem, ButtonItem, ItemContainer, SystemCaptionItem,
' Office2007StartButton): components that a ribbon bar, the ribbon's tab strip or the application menu
' shows as buttons.
Namespace DevComponents.DotNetBar

    ' An item: its host (ribbon bar or ribbon) shows it as a button; clicking that raises Click.
    Public Class BaseItem
        Inherits Component

        Private _text As String = ""
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Private _image As Image
        Private _tooltip As String = ""

        ' The collection owner holding this item: a BaseItem, RibbonBar or RibbonControl.
        Friend Parent As Object

        Public Sub New()
            SubItems = New SubItemsCollection(Me)
        End Sub

        Public Property Name As String = ""

        Public ReadOnly Property SubItems As SubItemsCollection

        Public Event Click As EventHandler

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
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

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                OnChanged()
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return _tooltip
            End Get
            Set(value As String)
                _tooltip = If(value, "")
                OnChanged()
            End Set
        End Property

        ' What a click on the item's button does.
        Public Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function

        ' The control showing this item (the nearest RibbonBar or RibbonControl above it), if any.
        Friend Function FindHost() As IItemHost
            Dim p = Parent
            While TypeOf p Is BaseItem
                p = DirectCast(p, BaseItem).Parent
            End While
            Return TryCast(p, IItemHost)
        End Function

        Friend Sub OnChanged()
            Dim host = FindHost()
            If host IsNot Nothing Then host.ItemChanged(Me)
        End Sub

    End Class

    ' A command button item.
    Public Class ButtonItem
        Inherits BaseItem
    End Class

    ' A group of sub items, shown as its ButtonItems.
    Public Class ItemContainer
        Inherits BaseItem
    End Class

    ' A caption item (system icon or window button) of the ribbon.
    Public Class SystemCaptionItem
        Inherits BaseItem

        Public Property IsSystemIcon As Boolean
    End Class

    ' The application menu button: clicking its header drops down its ButtonItems (containers flattened).
    Public Class Office2007StartButton
        Inherits ButtonItem

        Private _menu As ContextMenuStrip

        Friend Sub ShowMenu(owner As Control, header As Rectangle)
            If _menu IsNot Nothing Then _menu.Dispose()
            _menu = New ContextMenuStrip() With {.RightToLeft = owner.RightToLeft}
            For Each it In ButtonItemsOf(SubItems)
                If Not it.Visible Then Continue For
                Dim item = it
                Dim mi As New ToolStripMenuItem(item.Text, item.Image, Sub(s, e) item.RaiseClick())
                mi.Enabled = item.Enabled
                mi.ToolTipText = item.Tooltip
                _menu.Items.Add(mi)
            Next
            If _menu.Items.Count = 0 Then Return
            If owner.RightToLeft = RightToLeft.Yes Then
                _menu.Show(owner, New Point(header.Right, header.Bottom), ToolStripDropDownDirection.BelowLeft)
            Else
                _menu.Show(owner, New Point(header.Left, header.Bottom), ToolStripDropDownDirection.BelowRight)
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _menu IsNot Nothing Then _menu.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

    ' Items of a BaseItem, RibbonBar or RibbonControl; adding or removing one updates the control showing them.
    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)

        Private ReadOnly _owner As Object
        Private _adding As Boolean

        Friend Sub New(owner As Object)
            _owner = owner
        End Sub

        Public Sub AddRange(items As BaseItem())
            _adding = True
            Try
                For Each it In items
                    Add(it)
                Next
            Finally
                _adding = False
            End Try
            Changed()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
            Changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As BaseItem)
            Me(index).Parent = Nothing
            MyBase.SetItem(index, item)
            item.Parent = _owner
            Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Parent = Nothing
            MyBase.RemoveItem(index)
            Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each it In Me
                it.Parent = Nothing
            Next
            MyBase.ClearItems()
            Changed()
        End Sub

        Private Sub Changed()
            If _adding Then Return
            Dim host = If(TypeOf _owner Is BaseItem, DirectCast(_owner, BaseItem).FindHost(), TryCast(_owner, IItemHost))
            If host IsNot Nothing Then host.ItemsChanged()
        End Sub

    End Class

    ' A control that shows items as buttons and follows their changes.
    Friend Interface IItemHost
        Sub ItemsChanged()
        Sub ItemChanged(item As BaseItem)
    End Interface

    Friend Module ItemHelper

        ' The ButtonItems among items, those inside ItemContainers included, in order.
        Friend Function ButtonItemsOf(items As IEnumerable(Of BaseItem)) As List(Of ButtonItem)
            Dim found As New List(Of ButtonItem)
            For Each it In items
                If TypeOf it Is ButtonItem Then
                    found.Add(DirectCast(it, ButtonItem))
                ElseIf TypeOf it Is ItemContainer Then
                    found.AddRange(ButtonItemsOf(it.SubItems))
                End If
            Next
            Return found
        End Function

    End Module

End Namespace
