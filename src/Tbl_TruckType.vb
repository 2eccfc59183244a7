''' <summary>
''' One truck type, its optional tariff and related receipt records.
''' </summary>
Public Class Tbl_TruckType

    Public Sub New()
        ' Starts empty, so new instances can add receipts without a Nothing check.
        Tbl_ReceiptData = New HashSet(Of Tbl_ReceiptData)()
    End Sub

    Public Property ID As Integer
    Public Property TruckName As String
    Public Property TruckTariff As Nullable(Of Long)

    Public Overridable Property Tbl_ReceiptData() As ICollection(Of Tbl_ReceiptData)

End Class
