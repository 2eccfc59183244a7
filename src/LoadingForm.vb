' Runs the program's startup: on load it stops if another copy is already running, and otherwise
' enables a timer whose first tick does the real work. That tick reads the hardware lock, seeds
' any missing registry settings, builds the database connection strings and test-opens them. It
' then hides this form and shows LoginForm modally. Every result is stored in shared PrjVariant
' fields that later steps read. The lock's plan decides which connection string is built, and
' LockResultTxt keeps the last status message written.
Imports System.Data.EntityClient
Imports System.Data.SqlClient

Public Class LoadingForm
    ''' <summary>
    ''' Used only to append the TarikhRuz() result when a plan partition of exactly six characters
    ''' is stamped in CLR.
    ''' </summary>
    Dim tarikh As New TarikhShamsi

    Private Sub LoadingForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Owzan starts False here, and only a recognised plan, or a trial still within its limits,
        ' sets it True in CLR.
        PrjVariant.Owzan = False
        SurroundingSub()
    End Sub

    Private Sub SurroundingSub()
        Dim CurrentProcess As Process
        Dim Count As Integer = 0
        CurrentProcess = Process.GetCurrentProcess()
        Dim Processes() As Process = Process.GetProcesses()
        For Each Proc As Process In Processes
            ' Matching is by process name, and the current process is counted too, so a Count above 1
            ' means another copy is running. Under Mono another copy bears the runtime's name, so the
            ' runtime's command line is read for the program's file name (a shell or wrapper that names
            ' the file is not a copy).
            If CurrentProcess.ProcessName = Proc.ProcessName OrElse (Proc.ProcessName.StartsWith("mono") AndAlso IO.File.Exists("/proc/" & Proc.Id & "/cmdline") AndAlso IO.File.ReadAllText("/proc/" & Proc.Id & "/cmdline").Contains(CurrentProcess.ProcessName & ".exe")) Then Count += 1
        Next
        ' End terminates the whole application at once, so no timer tick or login follows.
        If Count > 1 Then
            MessageBox.Show("نرم افزار باسکول در حال حاضر باز می باشد")
            End
        Else
            ' Deferring the work to the timer lets Load return before the lock and database calls
            ' run.
            TimerLoginLoad.Enabled = True
        End If
    End Sub

    Private Sub TimerLoginLoad_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerLoginLoad.Tick
        ' Disabling first makes the sequence run once. The order matters:
        ' RegisteryConnectionString reads the SoftPlan set by CLR, and CheckConnectionString tests
        ' the string it builds. ShowDialog then blocks this handler until LoginForm closes.
        TimerLoginLoad.Enabled = False
        CLR()
        ' Must precede RegisteryConnectionString, because CBool on a missing Windows or IsServer
        ' value (read as an empty string) would throw.
        InitialRegisteryConf()
        RegisteryConnectionString()
        PrjVariant.SqlConnOK = CheckConnectionString()
        Me.Hide()
        My.Forms.LoginForm.ShowDialog()
    End Sub

    Private Sub CLR()
        PrjVariant.StarUpCheckLock = False
        ' An empty or blank setting skips the network setup below and leaves only the local check.
        PrjVariant.LockServerName = GetSetting("OWN", "BelneNix", "LockServerName", "").Trim()
        Dim DataLength As Byte
        Dim Plan As String
        If PrjVariant.LockServerName <> "" Then
            AxTiny1.ServerIP = PrjVariant.LockServerName
            AxTiny1.NetWorkINIT = True
            AxTiny1.UserPassWord = "LOCK_USER_PASSWORD"
            AxTiny1.ShowTinyInfo = True
        End If
        ' This falls back to local initialisation whenever the network attempt failed, or whenever
        ' no lock server is set and the control already reports an error.
        If AxTiny1.TinyErrCode <> 0 Then
            AxTiny1.Initialize = True
            AxTiny1.UserPassWord = "LOCK_USER_PASSWORD"
            AxTiny1.ShowTinyInfo = True
        End If
        If AxTiny1.TinyErrCode <> 0 Then
            PrjVariant.LockResultTxt = "قفل معتبر شناسایی نشد . نرم افزار به صورت نمایشی می باشد(کد خطا:" & Str(AxTiny1.TinyErrCode) & ")"
        Else
            If AxTiny1.SpecialID <> "LOCK_SPECIAL_ID" Then PrjVariant.LockResultTxt = "قفل نصب شده مربوط به این نرم افزار نمی باشد"
            PrjVariant.LockSerialNum = AxTiny1.SerialNumber.ToString().Trim()
            If PrjVariant.LockSerialNum.Length = 0 Then PrjVariant.LockResultTxt = "قفل فاقد شماره سریال می باشد"
            PrjVariant.StarUpCheckLock = True
            ' Worked example: a 16-character partition yields the plan from characters 1–6 and
            ' SoftStartupDate from characters 7–16. A 6-character partition yields only the plan.
            DataLength = CByte(AxTiny1.DataPartition.Length)
            If DataLength >= 6 Then PrjVariant.SoftPlan = Mid(AxTiny1.DataPartition, 1, 6).ToString().Trim()
            If DataLength = 16 Then PrjVariant.SoftStartupDate = Mid(AxTiny1.DataPartition, 7, 10).ToString().Trim()
            ' This overwrites any earlier message, so it stays as the result whenever the plan
            ' matches none of the cases below.
            PrjVariant.LockResultTxt = "خطای کانفیگ قفل(پلن نامشخص)"
            Plan = PrjVariant.SoftPlan
            Select Case Plan
                Case "Baplan"
                    ' Only a partition of at most six characters is rewritten, so the date suffix
                    ' is added on first use and then kept.
                    If DataLength <= 6 Then AxTiny1.DataPartition = "Baplan" & tarikh.TarikhRuz()
                    PrjVariant.LockResultTxt = "قفل نصب شده معتبر است(پلن پایه)"
                    PrjVariant.Owzan = True
                Case "Stplan"
                    If DataLength <= 6 Then AxTiny1.DataPartition = "Stplan" & tarikh.TarikhRuz()
                    PrjVariant.LockResultTxt = "قفل نصب شده معتبر است(پلن استاندارد)"
                    PrjVariant.Owzan = True
                Case "Adplan"
                    If DataLength <= 6 Then AxTiny1.DataPartition = "Adplan" & tarikh.TarikhRuz()
                    PrjVariant.LockResultTxt = "قفل نصب شده معتبر است(پلن پیشرفته)"
                    PrjVariant.Owzan = True
                Case "Geplan"
                    If DataLength <= 6 Then AxTiny1.DataPartition = "Geplan" & tarikh.TarikhRuz()
                    PrjVariant.LockResultTxt = "قفل نصب شده معتبر است(پلن جامع)"
                    PrjVariant.Owzan = True
                Case "Teplan"
                    ' The trial ends once either limit is passed. With Counter 25 and Timer 100
                    ' the run is allowed and Counter becomes 26, so the next start fails the
                    ' Counter check.
                    If AxTiny1.Counter > 25 Or AxTiny1.Timer > 250 Then
                        PrjVariant.LockResultTxt = "اتمام طرح آزمایشی (زمان کارکرد :" & AxTiny1.Timer.ToString() & " ساعت   اجرای انجام شده :" & AxTiny1.Counter.ToString() & ")"
                        PrjVariant.Owzan = False
                    Else
                        PrjVariant.LockResultTxt = " طرح آزمایشی (زمان کارکرد :" & AxTiny1.Timer.ToString() & " ساعت   اجرای انجام شده :" & AxTiny1.Counter.ToString() & ")"
                        AxTiny1.Counter = AxTiny1.Counter + 1
                        PrjVariant.Owzan = True
                    End If
            End Select
            ' Runs for any plan, including an unrecognised one, as long as the lock answered
            ' without an error code.
            AxTiny1.Initialize = False
        End If
    End Sub

    Private Sub InitialRegisteryConf()
        ' The "Null" default marks a missing key, so an existing value is never overwritten, even
        ' an empty one.
        If GetSetting("OWN", "BelneNix", "ServerName", "Null") = "Null" Then SaveSetting("OWN", "BelneNix", "ServerName", "localhost")
        If GetSetting("OWN", "BelneNix", "DatabaseName", "Null") = "Null" Then SaveSetting("OWN", "BelneNix", "DatabaseName", "Basculedb")
        If GetSetting("OWN", "BelneNix", "UserName", "Null") = "Null" Then SaveSetting("OWN", "BelneNix", "UserName", CryptionAlgorithm.EncryptTextUsingUTF8(""))
        If GetSetting("OWN", "BelneNix", "PassWord", "Null") = "Null" Then SaveSetting("OWN", "BelneNix", "PassWord", CryptionAlgorithm.EncryptTextUsingUTF8(""))
        If GetSetting("OWN", "BelneNix", "IsServer", "Null") = "Null" Then SaveSetting("OWN", "BelneNix", "IsServer", "True")
        If GetSetting("OWN", "BelneNix", "Windows", "Null") = "Null" Then SaveSetting("OWN", "BelneNix", "Windows", "True")
        If GetSetting("OWN", "BelneNix", "LastUser", "Null") = "Null" Then SaveSetting("OWN", "BelneNix", "LastUser", "مدیر سیستم")
        If GetSetting("OWN", "BelneNix", "SysAdminPassword", "Null") = "Null" Then SaveSetting("OWN", "BelneNix", "SysAdminPassword", CryptionAlgorithm.EncryptTextUsingUTF8("1"))
        If GetSetting("OWN", "BelneNix", "LockServerName", "Null") = "Null" Then SaveSetting("OWN", "BelneNix", "LockServerName", "")
        If GetSetting("OWN", "BelneNix", "SmsAutoSend", "Null") = "Null" Then SaveSetting("OWN", "BelneNix", "SmsAutoSend", "False")
    End Sub

    Private Sub RegisteryConnectionString()
        PrjVariant.ServerName = GetSetting("OWN", "BelneNix", "ServerName", "")
        PrjVariant.DataBaseName = GetSetting("OWN", "BelneNix", "DatabaseName", "")
        Dim Builder As EntityConnectionStringBuilder
        Dim EncryptedPass As String
        Dim EncryptedUser As String = GetSetting("OWN", "BelneNix", "UserName", "")
        PrjVariant.DataBaseNameUserName = CryptionAlgorithm.DecryptTextUsingUTF8(EncryptedUser)
        EncryptedPass = GetSetting("OWN", "BelneNix", "PassWord", "")
        PrjVariant.DataBaseNameUserPass = CryptionAlgorithm.DecryptTextUsingUTF8(EncryptedPass)
        ' CBool throws unless the stored text converts to a Boolean, such as "True" or "False".
        PrjVariant.WindowsIntegratedSecurity = CBool(GetSetting("OWN", "BelneNix", "Windows", ""))
        PrjVariant.IsServer = CBool(GetSetting("OWN", "BelneNix", "IsServer", ""))
        ' A client install uses the configured ServerName only for the Adplan or Geplan plan. A
        ' server install always connects to localhost and ignores ServerName.
        If Not PrjVariant.IsServer Then
            If PrjVariant.SoftPlan = "Adplan" Or PrjVariant.SoftPlan = "Geplan" Then
                PrjVariant.ConnectionString = "Data Source=" & PrjVariant.ServerName.Trim() & ";Initial Catalog=" & PrjVariant.DataBaseName.Trim() & ";Persist Security Info=True ;User ID=" & PrjVariant.DataBaseNameUserName.Trim() & ";Password=" & PrjVariant.DataBaseNameUserPass.Trim() & ";Check Parameters=false"
            Else
                PrjVariant.LockResultTxt = "خطای قفل سخت افزاری و یا خطای ارتباط با سرور(کد خطا:" & Str(AxTiny1.TinyErrCode) & ")"
                Me.Hide()
                My.Forms.LoginForm.ShowDialog()
            End If
        Else
            PrjVariant.ConnectionString = "Data Source=localhost;Initial Catalog=" & PrjVariant.DataBaseName.Trim() & ";Persist Security Info=True ;User ID=" & PrjVariant.DataBaseNameUserName.Trim() & ";Password=" & PrjVariant.DataBaseNameUserPass.Trim() & ";Check Parameters=false"
        End If
        ' Wraps the provider string for the entity model with the MySQL provider and the embedded
        ' model resources. It runs even when the branch above set no ConnectionString.
        Builder = New EntityConnectionStringBuilder()
        With Builder
            .Provider = "MySql.Data.MySqlClient"
            .ProviderConnectionString = PrjVariant.ConnectionString
            .Metadata = "res://*/BasculeModel.csdl|res://*/BasculeModel.ssdl|res://*/BasculeModel.msl"
        End With
        PrjVariant.EntityConnectionString = Builder.ToString()
    End Sub

    Private Function CheckConnectionString() As Boolean
        Dim Result As Boolean = False
        ' Any exception, including one from constructing the connection, yields False and replaces
        ' LockResultTxt with the database error message.
        Try
            Dim Conn As New MySql.Data.MySqlClient.MySqlConnection(PrjVariant.ConnectionString)
            Conn.Open()
            Conn.Close()
            Result = True
        Catch ex As Exception
            Result = False
            PrjVariant.LockResultTxt = "خطای اتصال به بانک اطلاعات . لطفا با مدیر سیستم خود تماس بگیرید"
        End Try
        Return Result
    End Function
End Class
