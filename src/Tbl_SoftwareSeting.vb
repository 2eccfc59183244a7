''' <summary>
''' Holds application-wide settings as a single plain record: feature switches, receipt and backup
''' options, text-message service values, a group of Sms-prefixed Boolean flags, picture dimensions
''' and counters. It has no behaviour, so callers read and write the properties directly.
''' </summary>
Public Class Tbl_SoftwareSeting
    Public Property ID As Integer

    ''' <summary>
    ''' Like most flags here this is Nullable(Of Boolean), so it has three states; readers must
    ''' handle Nothing, because reading .Value on it throws.
    ''' </summary>
    Public Property SMS_BTN_EN As Nullable(Of Boolean)

    Public Property Financial_BTN_EN As Nullable(Of Boolean)

    Public Property Report_BTN_EN As Nullable(Of Boolean)

    Public Property Camera_BTN_EN As Nullable(Of Boolean)

    Public Property CodeEnter_BTN_EN As Nullable(Of Boolean)

    Public Property WareEvaluation_BTN_EN As Nullable(Of Boolean)

    ''' <summary>
    ''' Nothing when no background picture is stored; otherwise holds its bytes.
    ''' </summary>
    Public Property BackgroundPic As Byte()

    Public Property SoftwareStyle As String

    ''' <summary>
    ''' Unlike most settings, ReceiptTypeCode and ReceiptDirectPrint are not nullable, so a new
    ''' instance starts at 0 and False rather than Nothing.
    ''' </summary>
    Public Property ReceiptTypeCode As Integer

    Public Property ReceiptTitle As String

    Public Property ReceiptDirectPrint As Boolean

    Public Property BackupDestination As String

    Public Property BackupPeriod As Nullable(Of Integer)

    Public Property AutoBackup As Nullable(Of Boolean)

    Public Property ReceiptCounter As Nullable(Of Long)

    Public Property SmsServiceNubmber As String

    Public Property SmsServiceUser As String

    Public Property SmsServicePass As String

    Public Property SmsLenght As Nullable(Of Integer)

    Public Property SmsStartText As String

    Public Property SmsEndText As String

    Public Property SmsSendEn As Nullable(Of Boolean)

    Public Property SmsSendAuto As Nullable(Of Boolean)

    Public Property SmsReceiptNumber As Nullable(Of Boolean)

    Public Property SmsLPNumber As Nullable(Of Boolean)

    Public Property SmsWare As Nullable(Of Boolean)

    Public Property SmsSeller As Nullable(Of Boolean)

    Public Property SmsBuyer As Nullable(Of Boolean)

    Public Property SmsDriver As Nullable(Of Boolean)

    Public Property SmsOrigin As Nullable(Of Boolean)

    Public Property SmsDestination As Nullable(Of Boolean)

    Public Property SmsOpType As Nullable(Of Boolean)

    Public Property SmsTruckType As Nullable(Of Boolean)

    Public Property SmsNetWeight As Nullable(Of Boolean)

    Public Property Picturewidth As Nullable(Of Integer)

    Public Property PictureLenght As Nullable(Of Integer)

    Public Property PictureSize As Nullable(Of Integer)

    Public Property ReceiptPicEn As Nullable(Of Boolean)

    ''' <summary>
    ''' Counters are Nullable(Of Long), so they stay Nothing until assigned, and VB arithmetic on
    ''' Nothing gives Nothing, not zero.
    ''' </summary>
    Public Property WeightingCounter As Nullable(Of Long)

    Public Property WeightingCounterSet As Nullable(Of Long)
    'payan kelass 
End Class
