' Holds one user's name, password, phone, mobile and address. Its event, receipt and access
' collections start as empty HashSets, so items can be added to a new instance without a null
' check.
Partial Public Class Tbl_User

    Public Property ID As Integer

    Public Property UserName As String

    Public Property UserPass As String

    Public Property UserPhone As String

    Public Property UserMobile As String

    Public Property UserAddress As String

    Public Overridable Property Tbl_Event As ICollection(Of Tbl_Event) = New HashSet(Of Tbl_Event)

    Public Overridable Property Tbl_ReceiptData As ICollection(Of Tbl_ReceiptData) = New HashSet(Of Tbl_ReceiptData)

    Public Overridable Property Tbl_UserAccess As ICollection(Of Tbl_UserAccess) = New HashSet(Of Tbl_UserAccess)

End Class
