''' <summary>
''' Plain record of one text message, with its register and send moments kept as separate date and
''' time strings, and nullable status and error codes next to their text fields.
''' </summary>
Public Class Tbl_SMS
    Public Property ID As Integer
    Public Property PersonName As String
    Public Property PersonMobile As String
    Public Property RegisterDate As String
    Public Property RegisterTime As String
    Public Property SendDate As String
    Public Property SendTime As String
    Public Property MessageContent As String
    Public Property SMSStatus As Nullable(Of Integer)
    Public Property SMSStatusName As String
    Public Property ErrorCode As Nullable(Of Integer)
    Public Property ErrorRemark As String
    Public Property SmsLenght As Nullable(Of Integer)
    Public Property SmsID As String
    'payan
End Class
