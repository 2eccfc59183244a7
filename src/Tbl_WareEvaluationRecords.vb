' Records one evaluation for a receipt, linked by IDReceipt and by the Tbl_ReceiptData reference.
' The percent, price, final weight and final price are nullable, so each may be unset, and the
' group is kept as text.
Partial Public Class Tbl_WareEvaluationRecords

    Public Property ID As Long

    Public Property IDReceipt As Long

    Public Property EvaluationGroup As String

    Public Property EvaluationPercent As System.Nullable(Of Integer)

    Public Property EvaluationPrice As System.Nullable(Of Long)

    Public Property EvaluationFinalWeight As System.Nullable(Of Long)

    Public Property EvaluationFinalPrice As System.Nullable(Of Long)

    Public Property EvaluationRemark As String

    Public Overridable Property Tbl_ReceiptData As Tbl_ReceiptData

End Class
