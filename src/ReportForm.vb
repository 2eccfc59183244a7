''' <summary>
''' Shows a receipt report (set by the receipt page as CrystalReportViewer1's ReportSource).
''' </summary>
Public Class ReportForm
End Class
