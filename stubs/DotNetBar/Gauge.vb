' Stand-in for DevComponents Instrumentation's GaugeControl family (GaugeControl, GaugeFrame,
' GaugeCircularScale, GaugePointer, GaugeRange, GaugeSection, GaugePin, GradientFillColor): a round dial
' drawn with GDI+ that shows its scale, ranges and needle at the pointer's value.
Namespace DevComponents.Instrumentation

    Public Enum PointerStyle
        Needle
    End Enum

    Public Enum NeedlePointerStyle
        Style6
    End Enum

    ' A dial: frame, then each circular scale with its sections, ticks, labels, ranges, pins and pointers.
    ' Sizes are fractions of the dial's diameter (the smaller of width and height).
    Public Class GaugeControl
        Inherits Control
        Implements ISupportInitialize

        Private _initializing As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            CircularScales = New GaugeItemCollection(Of GaugeCircularScale)(Me)
        End Sub

        Public ReadOnly Property CircularScales As GaugeItemCollection(Of GaugeCircularScale)
        Public ReadOnly Property Frame As New GaugeFrame()

        ' Sets the Value of the pointer so named, on every scale, and redraws.
        Public Sub SetPointerValue(name As String, value As Double)
            For Each s In CircularScales
                Dim p = s.Pointers(name)
                If p IsNot Nothing Then p.Value = value
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim d As Single = Math.Min(ClientSize.Width, ClientSize.Height) - 2
            If _initializing OrElse d < 20 Then Return
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim c As New PointF(ClientSize.Width / 2.0F, ClientSize.Height / 2.0F)
            Frame.Paint(g, c, d)
            For Each s In CircularScales
                s.Paint(g, c, d, Font, ForeColor)
            Next
        End Sub

    End Class

    ' The dial's round frame: a bevelled rim in FrameColor around a face in BackColor, with a glass sheen.
    Public Class GaugeFrame

        Public Property AddGlassEffect As Boolean
        Public Property BackColor As New GradientFillColor(Color.WhiteSmoke, Color.Gainsboro)
        Public Property FrameColor As New GradientFillColor(Color.White, Color.DimGray)
        Public Property InnerBevel As Single = 0.035F
        Public Property OuterBevel As Single = 0.05F
        ' Corner arc of a rounded-rectangle frame; kept only, as this frame is round.
        Public Property RoundRectangleArc As Single = 0.125F

        Friend Sub Paint(g As Graphics, c As PointF, d As Single)
            Dim r = d / 2
            FillCircle(g, FrameColor, c, r, 45)
            Dim r2 = r - OuterBevel * d
            FillCircle(g, FrameColor, c, r2, 225)
            Dim r3 = r2 - InnerBevel * d
            FillCircle(g, BackColor, c, r3, 90)
            If AddGlassEffect AndAlso r3 > 4 Then
                Dim glass As New RectangleF(c.X - r3 * 0.8F, c.Y - r3 * 0.96F, r3 * 1.6F, r3)
                Using b As New LinearGradientBrush(glass, Color.FromArgb(120, Color.White), Color.FromArgb(0, Color.White), 90.0F)
                    g.FillEllipse(b, glass)
                End Using
            End If
        End Sub

    End Class

    ' A fill going from Color1 to Color2, with a border of BorderWidth in BorderColor.
    Public Class GradientFillColor

        Public Sub New()
            Me.New(Color.White, Color.Empty)
        End Sub

        Friend Sub New(color1 As Color, color2 As Color)
            Me.Color1 = color1
            Me.Color2 = color2
        End Sub

        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderWidth As Integer

        Friend ReadOnly Property EndColor As Color
            Get
                Return If(Color2.IsEmpty, Color1, Color2)
            End Get
        End Property

        ' The colour at t (0 to 1) of the way from Color1 to Color2.
        Friend Function ColorAt(t As Single) As Color
            Dim a = Color1, b = EndColor
            Return Color.FromArgb(CInt(a.A + (CInt(b.A) - a.A) * t), CInt(a.R + (CInt(b.R) - a.R) * t),
                                  CInt(a.G + (CInt(b.G) - a.G) * t), CInt(a.B + (CInt(b.B) - a.B) * t))
        End Function

        Friend Function BorderPen() As Pen
            If BorderWidth <= 0 OrElse BorderColor.IsEmpty Then Return Nothing
            Return New Pen(BorderColor, BorderWidth)
        End Function

    End Class

    ' Anything on the dial that has a Name; changing it redraws the dial.
    Public MustInherit Class GaugeItem

        ' The scale or GaugeControl holding this item.
        Friend Parent As Object

        Public Property Name As String = ""

        Friend Sub Invalidate()
            Dim p = Parent
            While TypeOf p Is GaugeItem
                p = DirectCast(p, GaugeItem).Parent
            End While
            If TypeOf p Is Control Then DirectCast(p, Control).Invalidate()
        End Sub

    End Class

    ' Items of a scale or dial, also found by Name.
    Public Class GaugeItemCollection(Of T As GaugeItem)
        Inherits Collection(Of T)

        Private ReadOnly _owner As Object

        Friend Sub New(owner As Object)
            _owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Return Me.FirstOrDefault(Function(i) i.Name = name)
            End Get
        End Property

        Public Sub AddRange(items As T())
            For Each it In items
                Add(it)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
            item.Invalidate()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            item.Parent = _owner
            item.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim it = Me(index)
            it.Invalidate()
            MyBase.RemoveItem(index)
            it.Parent = Nothing
        End Sub

        Protected Overrides Sub ClearItems()
            For Each it In Me
                it.Invalidate()
                it.Parent = Nothing
            Next
            MyBase.ClearItems()
        End Sub

    End Class

    ' A round scale from 0 to 100 over 270 degrees (clockwise from the lower left), radius 0.38 of the dial:
    ' a band coloured by its sections, ticks every 2 and 10, labels every 10, pins at both ends.
    Public Class GaugeCircularScale
        Inherits GaugeItem

        Private Const Minimum As Double = 0, Maximum As Double = 100
        Private Const StartAngle As Single = 135, SweepAngle As Single = 270
        Private Const Radius As Single = 0.38F, BandWidth As Single = 0.03F

        Public Sub New()
            Pointers = New GaugeItemCollection(Of GaugePointer)(Me)
            Ranges = New GaugeItemCollection(Of GaugeRange)(Me)
            Sections = New GaugeItemCollection(Of GaugeSection)(Me)
            MinPin = New GaugePin() With {.Parent = Me}
            MaxPin = New GaugePin() With {.Parent = Me}
        End Sub

        Public ReadOnly Property Pointers As GaugeItemCollection(Of GaugePointer)
        Public ReadOnly Property Ranges As GaugeItemCollection(Of GaugeRange)
        Public ReadOnly Property Sections As GaugeItemCollection(Of GaugeSection)
        Public ReadOnly Property MinPin As GaugePin
        Public ReadOnly Property MaxPin As GaugePin

        ' The angle (degrees, clockwise from 3 o'clock) of value, held within the scale.
        Friend Function AngleOf(value As Double) As Single
            Dim v = Math.Max(Minimum, Math.Min(Maximum, value))
            Return CSng(StartAngle + SweepAngle * (v - Minimum) / (Maximum - Minimum))
        End Function

        Friend Sub Paint(g As Graphics, c As PointF, d As Single, font As Font, fore As Color)
            Dim r = Radius * d
            Dim band = BandWidth * d
            For Each rg In Ranges
                Dim a0 = AngleOf(rg.StartValue)
                ArcBand(g, c, r * (1 - rg.ScaleOffset), 0.05F * d, a0, AngleOf(Maximum) - a0, rg.FillColor)
            Next
            If Sections.Count = 0 Then
                ArcBand(g, c, r, band, StartAngle, SweepAngle, New GradientFillColor(Color.DimGray, Color.DimGray))
            End If
            For Each s In Sections
                ArcBand(g, c, r, band, StartAngle, SweepAngle, s.FillColor)
            Next
            Using major As New Pen(fore, Math.Max(1.0F, d / 200)), minor As New Pen(fore, 1.0F),
                  labelFont As New Font(font.FontFamily, Math.Max(6.0F, d * 0.032F), FontStyle.Bold, GraphicsUnit.Pixel),
                  ink As New SolidBrush(fore), sf As New StringFormat()
                sf.Alignment = StringAlignment.Center
                sf.LineAlignment = StringAlignment.Center
                For v = Minimum To Maximum Step 2
                    Dim isMajor = v Mod 10 = 0
                    Dim a = AngleOf(v)
                    g.DrawLine(If(isMajor, major, minor), PointAt(c, r - band, a), PointAt(c, r - band - If(isMajor, 0.04F, 0.02F) * d, a))
                    If isMajor Then g.DrawString(CInt(v).ToString(), labelFont, ink, PointAt(c, r - band - 0.075F * d, a), sf)
                Next
            End Using
            MinPin.Paint(g, PointAt(c, r - band / 2, AngleOf(Minimum)), band * 0.7F)
            MaxPin.Paint(g, PointAt(c, r - band / 2, AngleOf(Maximum)), band * 0.7F)
            For Each p In Pointers
                p.Paint(g, c, d, AngleOf(p.Value))
            Next
        End Sub

    End Class

    ' A marker at one end of a scale.
    Public Class GaugePin
        Inherits GaugeItem

        Friend Sub Paint(g As Graphics, at As PointF, size As Single)
            Dim box = Circle(at, size)
            g.FillEllipse(Brushes.WhiteSmoke, box)
            g.DrawEllipse(Pens.DimGray, box)
        End Sub

    End Class

    ' A needle from the dial's centre, Length of the dial long, pointing at Value.
    Public Class GaugePointer
        Inherits GaugeItem

        Private _value As Double

        Public Property Length As Single = 0.3F
        Public Property Style As PointerStyle = PointerStyle.Needle
        Public Property NeedleStyle As NeedlePointerStyle = NeedlePointerStyle.Style6
        Public ReadOnly Property FillColor As New GradientFillColor(Color.WhiteSmoke, Color.Red)
        Public ReadOnly Property CapFillColor As New GradientFillColor(Color.WhiteSmoke, Color.DimGray)

        Public Property Value As Double
            Get
                Return _value
            End Get
            Set(v As Double)
                _value = v
                Invalidate()
            End Set
        End Property

        ' Style6: a tapered needle with a short tail, its halves shaded Color1 and Color2, under a round cap.
        Friend Sub Paint(g As Graphics, c As PointF, d As Single, angle As Single)
            Dim len = Length * d
            Dim half = 0.018F * d
            If len < 2 Then Return
            Dim tip = PointAt(c, len, angle)
            Dim tail = PointAt(c, -0.15F * len, angle)
            Dim side1 = PointAt(c, half, angle - 90)
            Dim side2 = PointAt(c, half, angle + 90)
            Dim needle = {tip, side1, tail, side2}
            Using b As New LinearGradientBrush(side1, side2, FillColor.Color1, FillColor.EndColor)
                g.FillPolygon(b, needle)
            End Using
            Using p = FillColor.BorderPen()
                If p IsNot Nothing Then g.DrawPolygon(p, needle)
            End Using
            Dim cap = Circle(c, 0.045F * d)
            Using b As New LinearGradientBrush(cap, CapFillColor.Color1, CapFillColor.EndColor, 45.0F)
                g.FillEllipse(b, cap)
            End Using
            Using p = CapFillColor.BorderPen()
                If p IsNot Nothing Then g.DrawEllipse(p, cap)
            End Using
        End Sub

    End Class

    ' A band inside the scale from StartValue to the scale's end, ScaleOffset of the scale's radius inward,
    ' shaded from Color1 to Color2 along its length.
    Public Class GaugeRange
        Inherits GaugeItem

        Public Property StartValue As Double
        Public Property ScaleOffset As Single
        Public ReadOnly Property FillColor As New GradientFillColor(Color.Lime, Color.Red)

    End Class

    ' The colouring of the scale's band, shaded from Color1 to Color2 along the scale.
    Public Class GaugeSection
        Inherits GaugeItem

        Public ReadOnly Property FillColor As New GradientFillColor(Color.CornflowerBlue, Color.Empty)

    End Class

    Friend Module GaugeDrawing

        Friend Function Circle(c As PointF, r As Single) As RectangleF
            Return New RectangleF(c.X - r, c.Y - r, 2 * r, 2 * r)
        End Function

        Friend Function PointAt(c As PointF, r As Single, angle As Single) As PointF
            Dim rad = angle * Math.PI / 180
            Return New PointF(CSng(c.X + r * Math.Cos(rad)), CSng(c.Y + r * Math.Sin(rad)))
        End Function

        ' A circle filled with fill's gradient at angle, and its border.
        Friend Sub FillCircle(g As Graphics, fill As GradientFillColor, c As PointF, r As Single, angle As Single)
            If r < 1 Then Return
            Dim box = Circle(c, r)
            Using b As New LinearGradientBrush(box, fill.Color1, fill.EndColor, angle)
                g.FillEllipse(b, box)
            End Using
            Using p = fill.BorderPen()
                If p IsNot Nothing Then g.DrawEllipse(p, box)
            End Using
        End Sub

        ' A ring segment, outer radius r and given width, from angle a0 over sweep degrees, shaded along
        ' its length from fill's Color1 to Color2 and outlined in its border.
        Friend Sub ArcBand(g As Graphics, c As PointF, r As Single, width As Single, a0 As Single, sweep As Single, fill As GradientFillColor)
            If sweep <= 0 OrElse width <= 0 OrElse r - width / 2 < 1 Then Return
            Dim mid = Circle(c, r - width / 2)
            Dim steps = Math.Max(1, CInt(Math.Ceiling(sweep / 2)))
            For i = 0 To steps - 1
                Using p As New Pen(fill.ColorAt(CSng((i + 0.5) / steps)), width)
                    g.DrawArc(p, mid, a0 + sweep * i / steps, sweep / steps + If(i < steps - 1, 0.6F, 0))
                End Using
            Next
            Using p = fill.BorderPen()
                If p IsNot Nothing Then
                    Dim path As New GraphicsPath()
                    path.AddArc(Circle(c, r), a0, sweep)
                    path.AddArc(Circle(c, r - width), a0 + sweep, -sweep)
                    path.CloseFigure()
                    g.DrawPath(p, path)
                    path.Dispose()
                End If
            End Using
        End Sub

    End Module

End Namespace
