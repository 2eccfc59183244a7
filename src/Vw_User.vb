''' <summary>
''' Holds one user's account fields (name, password, phone, mobile, address) plus nullable Boolean
''' permission flags for editing records, weights, receipt data, basic data, settings, SMS and
''' financial data, and for manual weight entry and deletion. Because the flags are nullable, each
''' can be unset as well as True or False. It has only auto-properties and no logic.
''' </summary>
Public Class Vw_User

    Public Property UserName() As String
    Public Property UserPass() As String
    Public Property UserPhone() As String
    Public Property UserMobile() As String
    Public Property UserAddress() As String

    Public Property EditLPNumber() As System.Nullable(Of Boolean)

    Public Property EditDateReceiptNumber() As System.Nullable(Of Boolean)

    Public Property EditRecordGeneralData() As System.Nullable(Of Boolean)

    Public Property EditFirtstWeight() As System.Nullable(Of Boolean)

    Public Property EditSecondWeight() As System.Nullable(Of Boolean)

    Public Property EnterManualWeight() As System.Nullable(Of Boolean)
    Public Property DeletRecord() As System.Nullable(Of Boolean)

    Public Property EditBasicData() As System.Nullable(Of Boolean)
    Public Property DeleteBasicData() As System.Nullable(Of Boolean)

    Public Property EditSeting() As System.Nullable(Of Boolean)
    Public Property EditSMS() As System.Nullable(Of Boolean)

    Public Property EditFinancial() As System.Nullable(Of Boolean)
    Public Property IDUser() As System.Nullable(Of Integer)
    Public Property ID() As System.Nullable(Of Integer)
    Public Property SmsEnable() As System.Nullable(Of Boolean)

End Class
