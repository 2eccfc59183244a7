Partial Public Class Tbl_Person

    Public Property ID As Integer

    Public Property PersonName As String

    Public Property PersonPhone As String

    Public Property PersonMobile As String

    Public Property PersonAddress As String

    Public Property PersonSmsEN As System.Nullable(Of Boolean)

    ''' <summary>
    ''' 1 seller, 2 buyer, 3 driver, 4 SMS contact; PersonTypeName holds the matching name.
    ''' </summary>
    Public Property PersonTypeCode As Integer

    Public Property PersonTypeName As String

    ''' <summary>
    ''' Receipts that name this person as seller, buyer and driver, in that order.
    ''' </summary>
    Public Overridable Property Tbl_ReceiptData As ICollection(Of Tbl_ReceiptData) = New HashSet(Of Tbl_ReceiptData)

    Public Overridable Property Tbl_ReceiptData1 As ICollection(Of Tbl_ReceiptData) = New HashSet(Of Tbl_ReceiptData)

    Public Overridable Property Tbl_ReceiptData2 As ICollection(Of Tbl_ReceiptData) = New HashSet(Of Tbl_ReceiptData)

End Class
