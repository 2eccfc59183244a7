' Stores a set of Boolean flags for one user, linked both by the IDUser number and by the Tbl_User
' reference. Every flag starts as False on a new instance, so a fresh object grants nothing until
' set.
Partial Public Class Tbl_UserAccess

    Public Property ID As Integer

    Public Property IDUser As Integer

    Public Property EditLPNumber As Boolean

    Public Property EditDateReceiptNumber As Boolean

    Public Property EditRecordGeneralData As Boolean

    Public Property EditFirtstWeight As Boolean

    Public Property EditSecondWeight As Boolean

    Public Property EnterManualWeight As Boolean

    Public Property DeletRecord As Boolean

    Public Property EditBasicData As Boolean

    Public Property DeleteBasicData As Boolean

    Public Property EditSeting As Boolean

    Public Property EditSMS As Boolean

    Public Property EditFinancial As Boolean

    Public Property SmsEnable As Boolean

    Public Overridable Property Tbl_User As Tbl_User

End Class
