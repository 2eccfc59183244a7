' Stand-in for DevComponents DotNetBar's ribbon (RibbonControl, RibbonStrip, RibbonTabItem, RibbonPanel,
' RibbonBar): a tab strip over panels of button groups, built on plain WinForms controls.
Namespace DevComponents.DotNetBar

    ' The ribbon: a strip of headers (start button, then one per tab, then any other item) over the
    ' selected tab's panel. Panels added to Controls are docked to fill the area below the strip.
    Public Class RibbonControl
        Inherits Control
        Implements IItemHost

        Public Sub New()
            Items = New SubItemsCollection(Me)
            RibbonStrip = New RibbonStrip(Me)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            BackColor = Color.FromArgb(219, 230, 244)
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
        ''' <summary>
        ''' Here RibbonStrip is a plain object that only searches the items, and RibbonControl draws
        ''' the tab headers itself. In DotNetBar, RibbonStrip is the control on the ribbon that
        ''' hosts and draws those headers.
        ''' </summary>
        Public ReadOnly Property RibbonStrip As RibbonStrip

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(600, 130)
            End Get
        End Property

        Private ReadOnly Property StripHeight As Integer
            Get
                Return Font.Height + 12
            End Get
        End Property

        ' Below the strip: where docked panels go.
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = ClientRectangle
                Return New Rectangle(0, StripHeight, r.Width, Math.Max(0, r.Height - StripHeight))
            End Get
        End Property

        Friend Function Tabs() As List(Of RibbonTabItem)
            Return Items.OfType(Of RibbonTabItem)().ToList()
        End Function

        ' Every ribbon panel: those in Controls and those the tabs name.
        Friend Function Panels() As List(Of RibbonPanel)
            Dim list = Controls.OfType(Of RibbonPanel)().ToList()
            For Each t In Tabs()
                If t.Panel IsNot Nothing AndAlso Not list.Contains(t.Panel) Then list.Add(t.Panel)
            Next
            Return list
        End Function

        Friend Sub SelectTab(tab As RibbonTabItem)
            For Each t In Tabs()
                t.IsChecked = t Is tab
            Next
            ShowSelectedPanel()
        End Sub

        ' Keeps exactly one tab selected (the first, when none is) and shows only its panel.
        Private Sub ShowSelectedPanel()
            Dim all = Tabs()
            Dim selected = all.FirstOrDefault(Function(t) t.IsChecked)
            If selected Is Nothing AndAlso all.Count > 0 Then selected = all(0)
            For Each t In all
                t.IsChecked = t Is selected
                If t.Panel IsNot Nothing AndAlso t.Panel IsNot selected.Panel Then t.Panel.Visible = False
            Next
            If selected IsNot Nothing AndAlso selected.Panel IsNot Nothing Then selected.Panel.Visible = True
            Invalidate()
        End Sub

        Private Sub ItemsChanged() Implements IItemHost.ItemsChanged
            ShowSelectedPanel()
        End Sub

        Private Sub ItemChanged(item As BaseItem) Implements IItemHost.ItemChanged
            ShowSelectedPanel()
        End Sub

        ' The header rectangle of each visible item, start button first, laid from the right when RightToLeft.
        Private Function Headers() As List(Of KeyValuePair(Of BaseItem, Rectangle))
            Dim list As New List(Of KeyValuePair(Of BaseItem, Rectangle))
            Dim rtl = RightToLeft = RightToLeft.Yes
            Dim h = StripHeight
            Dim x = 2
            Dim ordered = Items.Where(Function(i) TypeOf i Is Office2007StartButton).
                Concat(Items.Where(Function(i) Not TypeOf i Is Office2007StartButton))
            For Each it In ordered
                If Not it.Visible Then Continue For
                Dim w = Math.Max(40, TextRenderer.MeasureText(it.Text, Font).Width + 20)
                If it.Image IsNot Nothing Then w += h - 6
                list.Add(New KeyValuePair(Of BaseItem, Rectangle)(it, New Rectangle(If(rtl, Width - x - w, x), 3, w, h - 3)))
                x += w + 2
            Next
            Return list
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim h = StripHeight
            Dim rtl = RightToLeft = RightToLeft.Yes
            ' The strip, header and tab colours are fixed values and do not follow
            ' StyleManager.ManagerStyle, whereas DotNetBar's ribbon repaints in the colours of the
            ' chosen style.
            Dim ink = Color.FromArgb(21, 66, 139)
            Using b As New SolidBrush(BackColor)
                g.FillRectangle(b, ClientRectangle)
            End Using
            Using b As New LinearGradientBrush(New Rectangle(0, 0, 10, h), Color.FromArgb(232, 240, 250), Color.FromArgb(196, 214, 238), 90.0F)
                g.FillRectangle(b, 0, 0, Width, h)
            End Using
            Using line As New Pen(Color.FromArgb(141, 178, 227))
                g.DrawLine(line, 0, h - 1, Width, h - 1)
                For Each hd In Headers()
                    Dim it = hd.Key
                    Dim r = hd.Value
                    Dim fore = If(it.Enabled, ink, SystemColors.GrayText)
                    If TypeOf it Is Office2007StartButton Then
                        Using b As New SolidBrush(Color.FromArgb(43, 87, 154))
                            g.FillRectangle(b, r)
                        End Using
                        If it.Enabled Then fore = Color.White
                    ElseIf TypeOf it Is RibbonTabItem AndAlso DirectCast(it, RibbonTabItem).Checked Then
                        Using b As New SolidBrush(BackColor)
                            g.FillRectangle(b, r.X, r.Y, r.Width, r.Height + 1)
                        End Using
                        g.DrawLines(line, {New Point(r.Left, r.Bottom), r.Location, New Point(r.Right, r.Top), New Point(r.Right, r.Bottom)})
                    End If
                    Dim textRect = r
                    If it.Image IsNot Nothing Then
                        Dim s = h - 10
                        Dim imgLeft = If(rtl, r.Right - s - 4, r.Left + 4)
                        g.DrawImage(it.Image, New Rectangle(imgLeft, r.Top + (r.Height - s) \ 2, s, s))
                        textRect = New Rectangle(If(rtl, r.Left, r.Left + s + 4), r.Top, r.Width - s - 4, r.Height)
                    End If
                    Dim flags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine
                    If rtl Then flags = flags Or TextFormatFlags.RightToLeft
                    TextRenderer.DrawText(g, it.Text, Font, textRect, fore, flags)
                Next
            End Using
        End Sub

        ' A click on a header selects its tab, raises the item's Click and opens the start button's menu.
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            For Each hd In Headers()
                If Not hd.Value.Contains(e.Location) Then Continue For
                Dim it = hd.Key
                If Not it.Enabled Then Return
                If TypeOf it Is RibbonTabItem Then SelectTab(DirectCast(it, RibbonTabItem))
                it.RaiseClick()
                If TypeOf it Is Office2007StartButton Then DirectCast(it, Office2007StartButton).ShowMenu(Me, hd.Value)
                Return
            Next
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is RibbonPanel Then
                e.Control.Dock = DockStyle.Fill
                ShowSelectedPanel()
            End If
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            PerformLayout()
            Invalidate()
        End Sub

        Protected Overrides Sub OnRightToLeftChanged(e As EventArgs)
            MyBase.OnRightToLeftChanged(e)
            Invalidate()
        End Sub

    End Class

    ' The ribbon's item index: finds items anywhere in the ribbon.
    Public Class RibbonStrip

        Private ReadOnly _ribbon As RibbonControl

        Friend Sub New(ribbon As RibbonControl)
            _ribbon = ribbon
        End Sub

        ' Every item of itemType (or derived) in the ribbon's items, their sub items and the bars of its
        ' panels, whose Name equals name unless name is empty.
        Public Function GetItems(name As String, itemType As Type) As ArrayList
            Dim found As New ArrayList()
            Collect(_ribbon.Items, name, itemType, found)
            For Each p In _ribbon.Panels()
                For Each bar In p.Controls.OfType(Of RibbonBar)()
                    Collect(bar.Items, name, itemType, found)
                Next
            Next
            Return found
        End Function

        Private Shared Sub Collect(items As IEnumerable(Of BaseItem), name As String, itemType As Type, found As ArrayList)
            For Each it In items
                If (itemType Is Nothing OrElse itemType.IsInstanceOfType(it)) AndAlso
                   (String.IsNullOrEmpty(name) OrElse it.Name = name) Then found.Add(it)
                Collect(it.SubItems, name, itemType, found)
            Next
        End Sub

    End Class

    ' A ribbon tab: its header selects it (Checked) and shows its Panel.
    Public Class RibbonTabItem
        Inherits BaseItem

        Private _panel As RibbonPanel
        Friend IsChecked As Boolean

        Public Property Panel As RibbonPanel
            Get
                Return _panel
            End Get
            Set(value As RibbonPanel)
                _panel = value
                OnChanged()
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return IsChecked
            End Get
            Set(value As Boolean)
                Dim ribbon = TryCast(FindHost(), RibbonControl)
                If value AndAlso ribbon IsNot Nothing Then
                    ribbon.SelectTab(Me)
                Else
                    IsChecked = value
                    OnChanged()
                End If
            End Set
        End Property

    End Class

    ' A tab's page: lays its RibbonBars side by side at full height, the first at the right when RightToLeft.
    Public Class RibbonPanel
        Inherits Panel

        Public Sub New()
            Padding = New Padding(3)
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim area = ClientRectangle
            area = New Rectangle(area.Left + Padding.Left, area.Top + Padding.Top,
                                 area.Width - Padding.Horizontal, area.Height - Padding.Vertical)
            Dim rtl = RightToLeft = RightToLeft.Yes
            Dim x = 0
            For Each bar In Controls.OfType(Of RibbonBar)()
                If Not bar.Shown Then Continue For
                Dim w = bar.GetPreferredSize(Size.Empty).Width
                bar.SetBounds(If(rtl, area.Right - x - w, area.Left + x), area.Top, w, Math.Max(0, area.Height))
                x += w + 3
            Next
        End Sub

    End Class

    ' A group of buttons, one per ButtonItem (image above text), with its Text as title below; as wide as they need.
    Public Class RibbonBar
        Inherits Control
        Implements IItemHost

        Private ReadOnly _buttons As New Dictionary(Of BaseItem, Button)
        Private ReadOnly _tip As New ToolTip()
        Friend Shown As Boolean = True

        Public Sub New()
            Items = New SubItemsCollection(Me)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        End Sub

        Public ReadOnly Property Items As SubItemsCollection

        Private ReadOnly Property TitleHeight As Integer
            Get
                Return Font.Height + 4
            End Get
        End Property

        Private Sub Rebuild() Implements IItemHost.ItemsChanged
            For Each b In _buttons.Values
                Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            For Each it In ButtonItemsOf(Items)
                Dim item = it
                ' Each item becomes a standard WinForms Button child control, so hover, press and
                ' click behaviour come from Button. DotNetBar's RibbonBar instead draws its items
                ' itself, and those items are not separate controls.
                Dim b As New Button() With {.FlatStyle = FlatStyle.Flat, .TabStop = False, .BackColor = Color.Transparent,
                    .TextImageRelation = TextImageRelation.ImageAboveText,
                    .ImageAlign = ContentAlignment.MiddleCenter, .TextAlign = ContentAlignment.MiddleCenter}
                b.FlatAppearance.BorderSize = 0
                b.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 231, 162)
                b.FlatAppearance.MouseDownBackColor = Color.FromArgb(251, 200, 110)
                AddHandler b.Click, Sub(s, e) item.RaiseClick()
                _buttons(item) = b
                Controls.Add(b)
                ShowItem(item, b)
            Next
            Relayout()
        End Sub

        Private Sub ItemChanged(item As BaseItem) Implements IItemHost.ItemChanged
            Dim b As Button = Nothing
            If _buttons.TryGetValue(item, b) Then
                ShowItem(item, b)
                Relayout()
            Else
                Rebuild()
            End If
        End Sub

        Private Sub ShowItem(item As BaseItem, b As Button)
            b.Text = item.Text
            Dim img = item.Image
            b.Image = If(img IsNot Nothing AndAlso (img.Width > 32 OrElse img.Height > 32), FitImage(img, New Size(32, 32)), img)
            b.Enabled = item.Enabled
            b.Visible = item.Visible
            _tip.SetToolTip(b, item.Tooltip)
        End Sub

        Private Sub Relayout()
            PerformLayout()
            If Parent IsNot Nothing Then Parent.PerformLayout()
            Invalidate()
        End Sub

        Private Function ButtonWidth(item As BaseItem) As Integer
            Dim w = TextRenderer.MeasureText(item.Text, Font).Width + 12
            If item.Image IsNot Nothing Then w = Math.Max(w, Math.Min(item.Image.Width, 32) + 12)
            Return Math.Max(w, 48)
        End Function

        Private Function ButtonsWidth() As Integer
            Return _buttons.Keys.Where(Function(i) i.Visible).Sum(Function(i) ButtonWidth(i) + 2)
        End Function

        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            Dim title = TextRenderer.MeasureText(Text, Font).Width + 16
            Return New Size(Math.Max(ButtonsWidth() + 6, title), Height)
        End Function

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim rtl = RightToLeft = RightToLeft.Yes
            Dim h = Math.Max(0, Height - TitleHeight - 5)
            Dim x = Math.Max(3, (Width - ButtonsWidth()) \ 2)
            For Each it In ButtonItemsOf(Items)
                Dim b As Button = Nothing
                If Not it.Visible OrElse Not _buttons.TryGetValue(it, b) Then Continue For
                Dim w = ButtonWidth(it)
                b.SetBounds(If(rtl, Width - x - w, x), 3, w, h)
                x += w + 2
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            If Width < 2 OrElse Height < 2 Then Return
            ' The bar's background, title strip and border use fixed colours that do not follow
            ' StyleManager.ManagerStyle, unlike DotNetBar, where a RibbonBar takes its look from
            ' the current style.
            Using b As New LinearGradientBrush(ClientRectangle, Color.FromArgb(246, 249, 253), Color.FromArgb(219, 230, 245), 90.0F)
                g.FillRectangle(b, ClientRectangle)
            End Using
            Dim titleRect As New Rectangle(1, Height - TitleHeight - 1, Width - 2, TitleHeight)
            Using b As New SolidBrush(Color.FromArgb(197, 216, 240))
                g.FillRectangle(b, titleRect)
            End Using
            Using p As New Pen(Color.FromArgb(141, 178, 227))
                g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
            Dim flags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine
            If RightToLeft = RightToLeft.Yes Then flags = flags Or TextFormatFlags.RightToLeft
            TextRenderer.DrawText(g, Text, Font, titleRect, Color.FromArgb(21, 66, 139), flags)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Relayout()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            Relayout()
        End Sub

        ' Visible as set by the program (the Visible getter also reflects the hidden tab panels above).
        Protected Overrides Sub SetVisibleCore(value As Boolean)
            Shown = value
            MyBase.SetVisibleCore(value)
            If Parent IsNot Nothing Then Parent.PerformLayout()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
