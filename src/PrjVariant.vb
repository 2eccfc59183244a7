' Holds application-wide state as public module fields that any code in the project can read or
' change. The fields cover the current user, that user's permission flags, SMS message options,
' scale indicator serial settings, the gate control port, database connection strings, licensing
' values and backup settings. Nothing here sets these fields, so each keeps the language default
' until other code assigns it.
Imports System.Data.SqlClient
Module PrjVariant
    Public Owzan As Boolean
    Public SqlConnOK As Boolean
    Public LockResultTxt As String
    ''' <summary>
    ''' Weight is a Single, so above 16,777,216 it can no longer hold every whole number exactly and
    ''' neighbouring integer weights can round to the same value.
    ''' </summary>
    Public Weight As Single
    Public CurUserID As Integer
    Public CurUserName As String
    Public CurUserEncryptedPass As String
    Public SysAdminPass As String
    Public CurReceiptFormat As String
    Public ReceiptDirectPrint As Boolean

#Region "UserPermisions"
    ''' <summary>
    ''' Each permission flag starts as False, as Visual Basic does for Boolean fields, so every
    ''' permission stays off until code grants it.
    ''' </summary>
    Public UserEditLPNumber As Boolean
    Public UserEditDateReceiptNumber As Boolean
    Public UserEditRecordGeneralData As Boolean
    Public UserEditFirtstWeight As Boolean
    Public UserEditSecondWeight As Boolean
    Public UserEnterManualWeight As Boolean
    Public UserDeletRecord As Boolean
    Public UserEditBasicData As Boolean
    Public UserDeleteBasicData As Boolean
    Public UserEditSeting As Boolean
    Public UserEditSMS As Boolean
    Public UserEditFinancial As Boolean
#End Region


#Region "SMS Service"
    Public UserSmsEnable As Boolean
    Public Pelak As String
    Public SmsServiceNubmber As String
    Public SmsServiceUser As String
    Public SmsServicePass As String
    Public SmsLenght As Integer
    Public SmsStartText As String
    Public SmsEndText As String
    Public SmsReceiptNumber As Boolean
    Public SmsLpNumber As Boolean
    Public SmsWare As Boolean
    Public Smseller As Boolean
    Public SmsBuyer As Boolean
    Public SmsDriver As Boolean
    Public SmsOrigin As Boolean
    Public SmsDestination As Boolean
    Public SmsOpType As Boolean
    Public SmsTruckType As Boolean
    Public SmsNetWeight As Boolean
    Public SmsAutoSendEn As Boolean
    Public SmsendEn As Boolean
    Public SmsCridit As Long
    Public SmsCriditCheckSign As Boolean
#End Region

#Region "Indicator"
    ''' <summary>
    ''' IndicatorID and IndicatorDatabit are Bytes, so they hold only values from 0 to 255.
    ''' </summary>
    Public IndicatorID As Byte
    Public IndicatorName As String
    Public IndicatorBaudRate As Integer
    Public IndicatorParity As String
    Public IndicatorDatabit As Byte
    Public IndicatorStopBit As String
    Public Comport As String

#End Region

#Region "Gate"

    Public GateControlPort As String
#End Region


    Public USerControlName As String
    Public UCCancel As Boolean
    Public SearchedID As Long
    Public EnterBasicDataFromReceiptFormSign As Boolean
    Public BasicDataSelectedValue As Long
    Public BackGroundTimerEnable As Boolean
    Public SwitchUser As Boolean
    Public WareEvaluated As Boolean

#Region "DatabaseStrings"
    Public ServerName As String
    Public DataBaseName As String
    Public DataBaseNameUserName As String
    Public DataBaseNameUserPass As String
    Public WindowsIntegratedSecurity As Boolean
    Public IsServer As Boolean
    Public ConnectionString As String
    Public EntityConnectionString As String
#End Region

    ''' <summary>
    ''' CLCounter is a Byte, so with the default overflow checking, adding 1 when it is 255 raises
    ''' an OverflowException.
    ''' </summary>
    Public CLCounter As Byte
    Public StarUpCheckLock As Boolean
    Public LockSerialNum As String
    Public SoftPlan As String
    Public SoftStartupDate As String
    Public LockServerName As String
    Public UniqeCodeSign As Boolean
    Public UniqeCode As String

    Public BackupPath As String
    Public BackupAuto As Boolean

End Module
