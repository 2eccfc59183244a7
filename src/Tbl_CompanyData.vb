Partial Public Class Tbl_CompanyData

    Public Property ID As Integer

    Public Property CompanyName As String

    Public Property CompanyPhone As String

    Public Property ManagerMobile As String

    Public Property RegisterCode As String

    Public Property CompanyAddress As String

    Public Property PostalCode As String

    ''' <summary>
    ''' BasculeCapacity is a non-nullable Integer, so every row has a capacity. A new object starts
    ''' at 0 until a value is assigned.
    ''' </summary>
    Public Property BasculeCapacity As Integer

    Public Property CompanySlogan As String

    ''' <summary>
    ''' Nothing when no logo is stored.
    ''' </summary>
    Public Property CompanyLOGO As Byte()

End Class
