Public Class ReportForm
    Inherits System.Windows.Forms.Form
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
