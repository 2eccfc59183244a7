' Stand-in for DevComponents DotNetBar's Controls.Line: a control that draws a separator line.
Namespace DevComponents.DotNetBar.Controls

    ' Draws a line through its middle in ForeColor: across when wider than high, else down.
    Public Class Line
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            SetStyle(ControlStyles.Selectable, False)
            TabStop = False
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(ForeColor)
                If Width >= Height Then
                    e.Graphics.DrawLine(p, 0, Height \ 2, Width - 1, Height \ 2)
                Else
                    e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height - 1)
                End If
            End Using
        End Sub

    End Class

End Namespace
