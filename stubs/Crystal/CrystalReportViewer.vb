' Stands in for Crystal Reports' CrystalDecisions.Windows.Forms.CrystalReportViewer. It does not
' render a report: it shows, and prints, the text of what the ReportDocument holds.
Imports System.Drawing.Printing

Namespace CrystalDecisions.Windows.Forms

    ''' <summary>Draws the report source's contents as plain text (also its Text); PrintReport prints
    ''' that text on the default printer, or does nothing when no printer is installed.</summary>
    Public Class CrystalReportViewer
        Inherits Control

        Private _reportSource As Object

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            BackColor = SystemColors.Window
        End Sub

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                Text = If(value Is Nothing, "", value.ToString())
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using b As New SolidBrush(ForeColor)
                e.Graphics.DrawString(Text, Font, b, ClientRectangle)
            End Using
        End Sub

        Public Sub PrintReport()
            Try
                If PrinterSettings.InstalledPrinters.Count = 0 OrElse Not New PrinterSettings().IsValid Then Return
            Catch ex As Exception
                Return
            End Try
            Dim rest = Text
            Using doc As New PrintDocument, fmt As New StringFormat(StringFormatFlags.LineLimit)
                doc.DocumentName = "Report"
                AddHandler doc.PrintPage,
                    Sub(s, e)
                        Dim fitted, lines As Integer
                        e.Graphics.MeasureString(rest, Font, e.MarginBounds.Size, fmt, fitted, lines)
                        e.Graphics.DrawString(rest, Font, Brushes.Black, e.MarginBounds, fmt)
                        rest = rest.Substring(Math.Max(fitted, Math.Min(1, rest.Length)))
                        e.HasMorePages = rest.Length > 0
                    End Sub
                doc.Print()
            End Using
        End Sub
    End Class

End Namespace
