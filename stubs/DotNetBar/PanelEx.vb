' Stand-in for DevComponents DotNetBar's PanelEx (with its ItemStyle and ColorEx): a WinForms Panel that
' paints the gradient, border and Text its Style describes.
Namespace DevComponents.DotNetBar

    ' A panel that paints its Style's gradient and border and draws its Text.
    Public Class PanelEx
        Inherits Panel

        Private ReadOnly _style As ItemStyle
        Private _canvasColor As Color = SystemColors.Control
        Private _disabledBackColor As Color = Color.Empty
        Private _textDockConstrained As Boolean = True

        Public Sub New()
            _style = New ItemStyle(Me)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        End Sub

        Public ReadOnly Property Style As ItemStyle
            Get
                Return _style
            End Get
        End Property

        ' Filled behind the gradient; also the background when Style.BackColor1 names no colour.
        Public Property CanvasColor As Color
            Get
                Return _canvasColor
            End Get
            Set(value As Color)
                _canvasColor = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' This property is only stored here and nothing in this stub reads it, whereas DotNetBar's
        ''' PanelEx uses it to choose the colour scheme that its scheme parts are drawn from.
        ''' </summary>
        Public Property ColorSchemeStyle As eDotNetBarStyle

        ' Background while disabled (Color.Empty: the usual gradient).
        Public Property DisabledBackColor As Color
            Get
                Return _disabledBackColor
            End Get
            Set(value As Color)
                _disabledBackColor = value
                Invalidate()
            End Set
        End Property

        ' True: the Text goes only where docked child controls leave room.
        Public Property TextDockConstrained As Boolean
            Get
                Return _textDockConstrained
            End Get
            Set(value As Boolean)
                _textDockConstrained = value
                Invalidate()
            End Set
        End Property

        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim r = ClientRectangle
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Using b As New SolidBrush(_canvasColor)
                g.FillRectangle(b, r)
            End Using
            Dim c1 = _style.BackColor1.Resolve(_canvasColor)
            Dim c2 = _style.BackColor2.Resolve(c1)
            If Not Enabled AndAlso Not _disabledBackColor.IsEmpty Then
                c1 = _disabledBackColor
                c2 = _disabledBackColor
            End If
            Using b As New LinearGradientBrush(r, c1, c2, _style.GradientAngle)
                g.FillRectangle(b, r)
            End Using
            If _style.Border = eBorderType.SingleLine Then
                Using p As New Pen(_style.BorderColor.Resolve(SystemColors.ControlDark))
                    g.DrawRectangle(p, 0, 0, r.Width - 1, r.Height - 1)
                End Using
            End If
            DrawText(g)
            MyBase.OnPaint(e)
        End Sub

        Private Sub DrawText(g As Graphics)
            If String.IsNullOrEmpty(Text) Then Return
            Dim area As RectangleF = ClientRectangle
            If _textDockConstrained Then
                For Each c As Control In Controls
                    If Not c.Visible Then Continue For
                    Select Case c.Dock
                        Case DockStyle.Fill : Return
                        Case DockStyle.Top : area = RectangleF.FromLTRB(area.Left, Math.Max(area.Top, c.Bottom), area.Right, area.Bottom)
                        Case DockStyle.Bottom : area = RectangleF.FromLTRB(area.Left, area.Top, area.Right, Math.Min(area.Bottom, c.Top))
                        Case DockStyle.Left : area = RectangleF.FromLTRB(Math.Max(area.Left, c.Right), area.Top, area.Right, area.Bottom)
                        Case DockStyle.Right : area = RectangleF.FromLTRB(area.Left, area.Top, Math.Min(area.Right, c.Left), area.Bottom)
                    End Select
                Next
                If area.Width <= 0 OrElse area.Height <= 0 Then Return
            End If
            Using sf As New StringFormat()
                sf.Alignment = _style.Alignment
                sf.LineAlignment = StringAlignment.Center
                If RightToLeft = RightToLeft.Yes Then sf.FormatFlags = StringFormatFlags.DirectionRightToLeft
                Using b As New SolidBrush(_style.ForeColor.Resolve(ForeColor))
                    g.DrawString(Text, Font, b, area, sf)
                End Using
            End Using
        End Sub

    End Class

    ' The look of a PanelEx: gradient colours and angle, border, text colour and alignment.
    Public Class ItemStyle

        Private ReadOnly _owner As Control
        Private _alignment As StringAlignment = StringAlignment.Near
        Private _border As eBorderType = eBorderType.None
        Private _gradientAngle As Integer

        Friend Sub New(owner As Control)
            _owner = owner
            BackColor1 = New ColorEx(owner)
            BackColor2 = New ColorEx(owner)
            BorderColor = New ColorEx(owner)
            ForeColor = New ColorEx(owner)
        End Sub

        Public ReadOnly Property BackColor1 As ColorEx
        Public ReadOnly Property BackColor2 As ColorEx
        Public ReadOnly Property BorderColor As ColorEx
        Public ReadOnly Property ForeColor As ColorEx

        ' Horizontal alignment of the panel's Text.
        Public Property Alignment As StringAlignment
            Get
                Return _alignment
            End Get
            Set(value As StringAlignment)
                _alignment = value
                _owner.Invalidate()
            End Set
        End Property

        Public Property Border As eBorderType
            Get
                Return _border
            End Get
            Set(value As eBorderType)
                _border = value
                _owner.Invalidate()
            End Set
        End Property

        Public Property GradientAngle As Integer
            Get
                Return _gradientAngle
            End Get
            Set(value As Integer)
                _gradientAngle = value
                _owner.Invalidate()
            End Set
        End Property

    End Class

    ' A colour given either directly (Color) or as a part of the colour scheme (ColorSchemePart).
    Public Class ColorEx

        Private ReadOnly _owner As Control
        Private _color As System.Drawing.Color = System.Drawing.Color.Empty
        Private _part As eColorSchemePart = eColorSchemePart.None

        Friend Sub New(owner As Control)
            _owner = owner
        End Sub

        Public Property Color As System.Drawing.Color
            Get
                Return _color
            End Get
            Set(value As System.Drawing.Color)
                _color = value
                _owner.Invalidate()
            End Set
        End Property

        Public Property ColorSchemePart As eColorSchemePart
            Get
                Return _part
            End Get
            Set(value As eColorSchemePart)
                _part = value
                _owner.Invalidate()
            End Set
        End Property

        ' The colour to paint with: Color if set, else the scheme part's colour, else fallback.
        Friend Function Resolve(fallback As System.Drawing.Color) As System.Drawing.Color
            If Not _color.IsEmpty Then Return _color
            ' The four panel scheme parts map to fixed colours, and any other part returns the
            ' fallback, so the result never changes with the application style. In DotNetBar,
            ' scheme parts come from the active colour scheme.
            Select Case _part
                Case eColorSchemePart.PanelBackground : Return System.Drawing.Color.FromArgb(239, 244, 251)
                Case eColorSchemePart.PanelBackground2 : Return System.Drawing.Color.FromArgb(211, 223, 240)
                Case eColorSchemePart.PanelBorder : Return System.Drawing.Color.FromArgb(150, 170, 200)
                Case eColorSchemePart.PanelText : Return System.Drawing.Color.FromArgb(21, 66, 139)
                Case Else : Return fallback
            End Select
        End Function

    End Class

End Namespace
