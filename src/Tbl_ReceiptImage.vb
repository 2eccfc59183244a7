''' <summary>
''' Stores two image byte arrays for one receipt, linked by IDReceiptData and the overridable
''' Tbl_ReceiptData reference.
''' </summary>
Public Class Tbl_ReceiptImage
    Public Property ID As Long
    Public Property IDReceiptData As Long
    Public Property FirstWeightImage() As Byte()
    Public Property SecondWieghtImage() As Byte()
    Public Overridable Property Tbl_ReceiptData As Tbl_ReceiptData
End Class
