' Describes one ware by name, unit and remark. Its price is a nullable Long that may be absent,
' and its receipt collection starts empty.
Partial Public Class Tbl_Ware

    Public Property ID As Integer

    Public Property WareName As String

    Public Property WarePrice As System.Nullable(Of Long)

    Public Property WareUnit As String

    Public Property WareRemark As String

    Public Overridable Property Tbl_ReceiptData As ICollection(Of Tbl_ReceiptData) = New HashSet(Of Tbl_ReceiptData)

End Class
