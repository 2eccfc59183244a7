''' <summary>
''' Carries one ware evaluation row: receipt identifiers, ware name and final weight, then an
''' evaluation group with nullable percent, weight, price and final price values, where Nothing
''' means no value is set.
''' </summary>
Public Class Vw_WareEvaluation

    Public Property ID() As Long
    Public Property IDReceipt() As Long
    Public Property ReceiptNumber() As String
    Public Property ReceiptDate() As String
    Public Property WareName() As String
    Public Property FinalWeight() As Long
    Public Property EvaluationGroup() As String
    Public Property EvaluationPercent() As System.Nullable(Of Integer)
    Public Property EvaluationFinalWeight() As System.Nullable(Of Long)
    Public Property EvaluationPrice() As System.Nullable(Of Long)
    Public Property EvaluationFinalPrice() As System.Nullable(Of Long)
    Public Property EvaluationRemark() As String

End Class
