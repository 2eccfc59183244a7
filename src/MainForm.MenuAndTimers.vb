' Handles the main form's menu buttons, its timers and the background SMS sender. Each menu
' handler checks PrjVariant.SoftPlan, and for some screens a per-user permission flag, then
' empties PanelMain and docks one new user control into it. Exit and switch-user both close the
' form and differ only in PrjVariant.SwitchUser; exit can first run a database backup. SmsTimer
' starts BackgroundWorker1, which reads PrjVariant SMS settings, queries credit, sends at most one
' pending message per run, and reports back through SetSmsStatus.
Imports DevComponents.DotNetBar
Imports System.Windows.Forms
Imports DevComponents.DotNetBar.Controls
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its TarikhRuz() supplies the status-bar date and the value used both to match
    ''' Tbl_SMS.RegisterDate and to stamp status updates. The same instance is read from the UI
    ''' thread (clock tick) and from the worker thread.
    ''' </summary>
    Dim tarikh As New TarikhShamsi
    ''' <summary>
    ''' Output parameter named RetID, passed to every Update_SMSStatus_Tbl_SMS call; this one field
    ''' is reused for each update.
    ''' </summary>
    Dim Output As New System.Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
    ''' <summary>
    ''' GeCredit and SendMessage on this proxy are blocking calls; they are only made from
    ''' BackgroundWorker1_DoWork, so the UI thread does not wait on them.
    ''' </summary>
    Dim SMS_Service As New BelneNix.com.payam_resan.www.SmsV2

    ''' <summary>
    ''' The plan is checked first, then UserEditSeting picks between the real screen and
    ''' UCAccessDenied. Only the Geplan plan gets past the first check. Because UserControl is typed
    ''' Object, the Dock and Add calls are late-bound.
    ''' </summary>
    Private Sub BI_GateControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BI_GateControl.Click, ButtonItem30.Click
        If PrjVariant.SoftPlan = "Geplan" Then
            ' Every handler in this file that opens a screen calls ClearPanelMain before adding
            ' its own control to PanelMain.
            ClearPanelMain()
            Dim UserControl As Object
            If PrjVariant.UserEditSeting = True Then
                UserControl = New UCGateControl
            Else
                UserControl = New UCAccessDenied
            End If
            UserControl.Dock = DockStyle.Fill
            PanelMain.Controls.Add(UserControl)
        Else
            MessageBox.Show("ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد")
        End If

    End Sub

    Private Sub ButtonItem16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem16.Click, ButtonItem32.Click
        ' The ware, seller, buyer, driver, truck type and origin-destination handlers all set this
        ' flag to False before opening their screen. The fast-receipt handler does not.
        PrjVariant.EnterBasicDataFromReceiptFormSign = False
        ClearPanelMain()
        Dim UserControl As New UCWare
        UserControl.Dock = DockStyle.Fill
        PanelMain.Controls.Add(UserControl)
    End Sub

    Private Sub ButtonItem15_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem15.Click, ButtonItem33.Click
        PrjVariant.EnterBasicDataFromReceiptFormSign = False
        ClearPanelMain()
        Dim UserControl As New UCSeller
        UserControl.Dock = DockStyle.Fill
        PanelMain.Controls.Add(UserControl)
    End Sub

    Private Sub ButtonItem14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem14.Click, ButtonItem34.Click
        PrjVariant.EnterBasicDataFromReceiptFormSign = False
        ClearPanelMain()
        Dim UserControl As New UCBuyer
        UserControl.Dock = DockStyle.Fill
        PanelMain.Controls.Add(UserControl)
    End Sub

    Private Sub ButtonItem9_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ClearPanelMain()
        Dim UserControl As New UCSofwareSeting
        UserControl.Dock = DockStyle.Fill
        PanelMain.Controls.Add(UserControl)
    End Sub

    Private Sub ButtonItem19_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem19.Click, ButtonItem35.Click
        ' Only the exact strings Stplan, Adplan and Geplan pass; any other value, including an
        ' empty string, shows the plan message instead. VB's Or evaluates all three comparisons.
        If PrjVariant.SoftPlan = "Stplan" Or PrjVariant.SoftPlan = "Adplan" Or PrjVariant.SoftPlan = "Geplan" Then
            PrjVariant.EnterBasicDataFromReceiptFormSign = False
            ClearPanelMain()
            Dim UserControl As New UCDriver
            UserControl.Dock = DockStyle.Fill
            PanelMain.Controls.Add(UserControl)
        Else
            MessageBox.Show("ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد")
        End If

    End Sub

    Private Sub ButtonItem12_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click, ButtonItem36.Click
        If PrjVariant.SoftPlan = "Stplan" Or PrjVariant.SoftPlan = "Adplan" Or PrjVariant.SoftPlan = "Geplan" Then
            PrjVariant.EnterBasicDataFromReceiptFormSign = False
            ClearPanelMain()
            Dim UserControl As New UCTruckType
            UserControl.Dock = DockStyle.Fill
            PanelMain.Controls.Add(UserControl)
        Else
            MessageBox.Show("ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد")
        End If
    End Sub

    Private Sub ButtonItem11_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem11.Click, ButtonItem37.Click
        If PrjVariant.SoftPlan = "Stplan" Or PrjVariant.SoftPlan = "Adplan" Or PrjVariant.SoftPlan = "Geplan" Then
            PrjVariant.EnterBasicDataFromReceiptFormSign = False
            ClearPanelMain()
            Dim UserControl As New UCOriginDestination
            UserControl.Dock = DockStyle.Fill
            PanelMain.Controls.Add(UserControl)
        Else
            MessageBox.Show("ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد")
        End If
    End Sub

    Private Sub ButtonItem10_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click, ButtonItem38.Click
        If PrjVariant.SoftPlan = "Stplan" Or PrjVariant.SoftPlan = "Adplan" Or PrjVariant.SoftPlan = "Geplan" Then
            ClearPanelMain()
            Dim UserControl As New UCFastReceipt
            UserControl.Dock = DockStyle.Fill
            PanelMain.Controls.Add(UserControl)
        Else
            MessageBox.Show("ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد")
        End If
    End Sub

    ''' <summary>
    ''' With BackupAuto on, the form closes whether the user answers Yes or No, and also after a
    ''' failed backup, because Close comes after End Try. With BackupAuto off, answering No keeps
    ''' the application open.
    ''' </summary>
    Private Sub BI_Exit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BI_Exit.Click, ButtonItem13.Click
        ' The connection is built before the backup question and is disposed only in the Finally
        ' block of the backup branch.
        Dim cnn As New MySql.Data.MySqlClient.MySqlConnection(PrjVariant.ConnectionString)
        Dim dbName As String = PrjVariant.DataBaseName
        If PrjVariant.BackupAuto = True Then
            If MessageBox.Show("?آیا مایل به تهیه پشتیبان از بانک اطلاعات قبل از خروج از نرم افزار هستید", "توجه", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Try
                    If PrjVariant.BackupPath = String.Empty Then
                        MessageBox.Show("لطفا مسير پشتيبان گيري از اطلاعات را انتخاب نمائيد")
                        ' Exit Try jumps to the Finally block, so an empty BackupPath skips the
                        ' backup but still falls through to closing the form.
                        Exit Try
                    Else
                        Dim queryStringBackup As String = "BACKUP DATABASE @DbName TO DISK=@BackupFile"
                        Using cmd As New MySql.Data.MySqlClient.MySqlCommand(queryStringBackup, cnn)
                            cmd.Parameters.AddWithValue("@DbName", dbName)
                            ' The file name is BackupPath, a backslash, the database name, a dash,
                            ' a timestamp to the second and ".bak". Backups taken in different
                            ' seconds get distinct names. A BackupPath that already ends in a
                            ' backslash gives a doubled separator.
                            cmd.Parameters.AddWithValue("@BackupFile", PrjVariant.BackupPath & "\" & dbName & "-" & Date.Now.ToString("yyyy-MM-dd--HH-mm-ss") & ".bak")
                            If cnn.State <> ConnectionState.Open Then
                                cnn.Open()
                            End If
                            cmd.ExecuteNonQuery()
                            cnn.Close()
                            MessageBox.Show("پشتيبان گيري با موفقيت انجام شد")
                        End Using
                    End If
                Catch ex As Exception
                    MessageBox.Show("خطایی در حین پشتیبان گیری رخ داده است . لطفا تنظیمات بخش عملیات پشتیبان را کنترل نمایید ")
                Finally
                    cnn.Dispose()
                End Try
            End If
            ' This flag is the only difference between this close path and the one in
            ' BI_SwitchUser_Click, which sets it True before the same Me.Close().
            PrjVariant.SwitchUser = False
            Me.Close()
        Else
            If MessageBox.Show("?آیا مطمئن به خروج نرم افزار هستید", "توجه", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                PrjVariant.SwitchUser = False
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the report buttons and opens the receipt list (UCReceipList).
    ''' </summary>
    Private Sub BI_Report_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BI_Report.Click, ButtonItem41.Click
        ClearPanelMain()
        Dim UserControl As New UCReceipList
        UserControl.Dock = DockStyle.Fill
        PanelMain.Controls.Add(UserControl)
    End Sub

    ''' <summary>
    ''' Handles the camera buttons and opens UCCamera. Only the Geplan plan gets in.
    ''' </summary>
    Private Sub BI_Camera_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BI_Camera.Click, ButtonItem43.Click
        If PrjVariant.SoftPlan = "Geplan" Then
            ClearPanelMain()
            Dim UserControl As New UCCamera
            UserControl.Dock = DockStyle.Fill
            PanelMain.Controls.Add(UserControl)
        Else
            MessageBox.Show("ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد")
        End If

    End Sub

    Private Sub BI_SMS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BI_SMS.Click, ButtonItem45.Click
        If PrjVariant.SoftPlan = "Adplan" Or PrjVariant.SoftPlan = "Geplan" Then
            ClearPanelMain()
            Dim UserControl As Object
            If PrjVariant.UserEditSMS = True Then
                UserControl = New UCSms
            Else
                UserControl = New UCAccessDenied
            End If
            UserControl.Dock = DockStyle.Fill
            PanelMain.Controls.Add(UserControl)
        Else
            MessageBox.Show("ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد")
        End If

    End Sub

    Private Sub BI_Financial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BI_Financial.Click, ButtonItem44.Click
        If PrjVariant.SoftPlan = "Stplan" Or PrjVariant.SoftPlan = "Adplan" Or PrjVariant.SoftPlan = "Geplan" Then
            ClearPanelMain()
            Dim UserControl As Object
            If PrjVariant.UserEditFinancial = True Then
                UserControl = New UCFinancial
            Else
                UserControl = New UCAccessDenied
            End If
            UserControl.Dock = DockStyle.Fill
            PanelMain.Controls.Add(UserControl)
        Else
            MessageBox.Show("ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد")
        End If

    End Sub

    Private Sub BI_SwitchUser_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BI_SwitchUser.Click, ButtonItem46.Click
        If MessageBox.Show("?آیا مطمئن به خروج از کاربری خود هستید", "توجه", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            PrjVariant.SwitchUser = True
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Copies the SMS fields of the first Tbl_SoftwareSeting row into PrjVariant, where
    ''' BackgroundWorker1_DoWork reads them. If the table is empty, FirstOrDefault returns Nothing
    ''' and the first property read throws a NullReferenceException.
    ''' </summary>
    Private Sub loadCurrentSMSSeting()
        Using dbContext As New BasculedbEntities(PrjVariant.EntityConnectionString)

            Dim SoftSeting = (From x In dbContext.Tbl_SoftwareSeting).FirstOrDefault
            PrjVariant.SmsServiceNubmber = SoftSeting.SmsServiceNubmber
            PrjVariant.SmsServiceUser = SoftSeting.SmsServiceUser
            PrjVariant.SmsServicePass = SoftSeting.SmsServicePass
            PrjVariant.SmsLenght = SoftSeting.SmsLenght
            PrjVariant.SmsStartText = SoftSeting.SmsStartText
            PrjVariant.SmsEndText = SoftSeting.SmsEndText
            PrjVariant.SmsendEn = SoftSeting.SmsSendEn
            ' Auto-send comes from the per-user registry settings read by GetSetting, not from the
            ' database row. The default is the string "False", which is converted on assignment.
            PrjVariant.SmsAutoSendEn = GetSetting("OWN", "BelneNix", "SmsAutoSend", "False")
            PrjVariant.SmsReceiptNumber = SoftSeting.SmsReceiptNumber
            PrjVariant.SmsLpNumber = SoftSeting.SmsLPNumber
            PrjVariant.SmsWare = SoftSeting.SmsWare
            PrjVariant.Smseller = SoftSeting.SmsSeller
            PrjVariant.SmsBuyer = SoftSeting.SmsBuyer
            PrjVariant.SmsDriver = SoftSeting.SmsDriver
            PrjVariant.SmsOrigin = SoftSeting.SmsOrigin
            PrjVariant.SmsDestination = SoftSeting.SmsDestination
            PrjVariant.SmsOpType = SoftSeting.SmsOpType
            PrjVariant.SmsTruckType = SoftSeting.SmsTruckType
            PrjVariant.SmsNetWeight = SoftSeting.SmsNetWeight
        End Using

    End Sub

    ''' <summary>
    ''' TimeString is the current system time as text, and TarikhRuz gives the date string shown
    ''' next to it.
    ''' </summary>
    Private Sub DateTimeTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimeTimer.Tick
        ToolStripStatusLabel7.Text = TimeString
        ToolStripStatusLabel2.Text = tarikh.TarikhRuz()

    End Sub

    ''' <summary>
    ''' The flag is cleared before the view is swapped, so UCPictureBoxMain is shown once each time
    ''' something sets BackGroundTimerEnable to True, not on every tick.
    ''' </summary>
    Private Sub BackGroundTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackGroundTimer.Tick
        If PrjVariant.BackGroundTimerEnable = True Then
            PrjVariant.BackGroundTimerEnable = False
            ClearPanelMain()
            Dim UserControl As New UCPictureBoxMain
            UserControl.Dock = DockStyle.Fill
            PanelMain.Controls.Add(UserControl)
            PanelMain.Refresh()
        End If
    End Sub

    Private Sub BI_Receipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BI_Receipt.Click, ButtonItem40.Click
        ClearPanelMain()
        Dim UserControl As New UCReceiptOperation
        UserControl.Dock = DockStyle.Fill
        PanelMain.Controls.Add(UserControl)
    End Sub

    Private Sub ButtonItem9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click, ButtonItem39.Click
        If PrjVariant.SoftPlan = "Adplan" Or PrjVariant.SoftPlan = "Geplan" Then
            ClearPanelMain()
            Dim UserControl As New UCWareEvaluationGroup
            UserControl.Dock = DockStyle.Fill
            PanelMain.Controls.Add(UserControl)
        Else
            MessageBox.Show("ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد")
        End If

    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click, ButtonItem5.Click
        If PrjVariant.SoftPlan = "Adplan" Or PrjVariant.SoftPlan = "Geplan" Then

            ClearPanelMain()
            Dim UserControl As New UCPerson
            UserControl.Dock = DockStyle.Fill
            PanelMain.Controls.Add(UserControl)
        Else
            MessageBox.Show("ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد")
        End If

    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        ClearPanelMain()
        Dim UserControl As New UCAbout
        UserControl.Dock = DockStyle.Fill
        PanelMain.Controls.Add(UserControl)
    End Sub

    Private Sub BI_WareEvaluation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BI_WareEvaluation.Click, ButtonItem42.Click
        ' Only the plan check is performed here; for Adplan or Geplan no screen is opened.
        If PrjVariant.SoftPlan = "Adplan" Or PrjVariant.SoftPlan = "Geplan" Then
        Else
            MessageBox.Show("ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد")
        End If
    End Sub

    Private Sub TimerCheckNetConn_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerCheckNetConn.Tick
    End Sub

    ''' <summary>
    ''' Calling RunWorkerAsync while the worker is still running throws InvalidOperationException,
    ''' so ticks that arrive during a slow send are simply skipped.
    ''' </summary>
    Private Sub SmsTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmsTimer.Tick
        If BackgroundWorker1.IsBusy <> True Then
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' Runs on a thread-pool thread. All label updates go through SetSmsStatus, which switches to
    ''' the UI thread. Order per run: enabled check, plan check, one-time credit display, auto-send
    ''' check, then at most one message sent.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        If PrjVariant.SmsendEn = False Then
            SetSmsStatus("غیر فعال", "")
            Exit Sub
        End If
        If PrjVariant.SoftPlan = "Adplan" Or PrjVariant.SoftPlan = "Geplan" Then
            ' The latch is set before the credit call, so a failed first query shows the
            ' connection-error status and is not retried by this block on later ticks.
            If PrjVariant.SmsCriditCheckSign = False Then
                PrjVariant.SmsCriditCheckSign = True
                Try
                    PrjVariant.SmsCridit = Me.SMS_Service.GeCredit(Trim(PrjVariant.SmsServiceUser), Trim(PrjVariant.SmsServicePass))
                    SetSmsStatus(CStr(PrjVariant.SmsCridit), "پیامک")
                Catch ex As Exception
                    SetSmsStatus("خطای اتصال", "")
                End Try
            End If
            ' With auto-send off, the run ends after the credit display, and pending Tbl_SMS rows
            ' stay untouched.
            If PrjVariant.SmsAutoSendEn = False Then
                Exit Sub
            End If


            Dim todayDate = tarikh.TarikhRuz()
            Using dbContext As New BasculedbEntities(PrjVariant.EntityConnectionString)
                ' A row is pending when SMSStatus is 0 and RegisterDate equals today's TarikhRuz
                ' string exactly. The count and the first row come from two separate queries with
                ' the same filter, and only that first row is sent in this run.
                Dim TableSmsNotifyCount = (From x In dbContext.Tbl_SMS Where x.SMSStatus = 0).Where(Function(y) y.RegisterDate = todayDate).Count
                Dim RecordStartSendSms = (From x In dbContext.Tbl_SMS Where x.SMSStatus = 0).Where(Function(y) y.RegisterDate = todayDate).FirstOrDefault
                If TableSmsNotifyCount = 0 Then
                    Exit Sub
                End If
                Dim SendMsg(0) As String
                Dim MmgID As Long
                Dim SmsMsg As String
                Dim ReturnSms As Long()

                Try
                    PrjVariant.SmsCridit = Me.SMS_Service.GeCredit(Trim(PrjVariant.SmsServiceUser), Trim(PrjVariant.SmsServicePass))

                    MmgID = RecordStartSendSms.ID
                    SmsMsg = RecordStartSendSms.MessageContent
                    SendMsg(0) = RecordStartSendSms.PersonMobile
                    ' The comparison is strict. Credit 5 with SmsLenght 5 is not enough, and the
                    ' run shows the low-credit status. Credit 6 with SmsLenght 5 sends the
                    ' message.
                    If PrjVariant.SmsCridit > RecordStartSendSms.SmsLenght Then
                        ' The recipient array holds one number, the row's PersonMobile. The
                        ' trailing 1 and 5 are passed to the service unchanged.
                        ReturnSms = Me.SMS_Service.SendMessage(Trim(PrjVariant.SmsServiceUser), Trim(PrjVariant.SmsServicePass), SmsMsg, SendMsg, Trim(PrjVariant.SmsServiceNubmber), 1, 5)
                        ' A positive first return value is recorded as status 1 together with that
                        ' value. Anything else is recorded as status 3, with the return code in
                        ' the error slot. Either way the row no longer matches SMSStatus = 0, so
                        ' the next tick moves on to the next pending row and a failed message is
                        ' not sent again.
                        If ReturnSms(0) > 0 Then
                            dbContext.Update_SMSStatus_Tbl_SMS(MmgID, tarikh.TarikhRuz, TimeString, 1, "ارسال شده", 0, "0", ReturnSms(0), Output)
                            dbContext.SaveChanges()
                        Else
                            dbContext.Update_SMSStatus_Tbl_SMS(MmgID, tarikh.TarikhRuz, TimeString, 3, "خطا در ارسال", ReturnSms(0), "خطا", "0", Output)
                            dbContext.SaveChanges()
                        End If
                        ' Credit is read again after sending so the label shows the remaining
                        ' balance. Passing Nothing as the second argument leaves the unit label as
                        ' it was.
                        PrjVariant.SmsCridit = Me.SMS_Service.GeCredit(Trim(PrjVariant.SmsServiceUser), Trim(PrjVariant.SmsServicePass))
                        SetSmsStatus(CStr(PrjVariant.SmsCridit), Nothing)
                    Else
                        SetSmsStatus("کمبود اعتبار", "")
                    End If

                Catch ex As Exception
                    ' Any exception from the credit call, the send or the database update ends up
                    ' here. In that case the row keeps SMSStatus 0 and is tried again on a later
                    ' tick.
                    SetSmsStatus("خطای اتصال", "")
                End Try
            End Using

        End If
    End Sub

    ''' <summary>
    ''' When called from the worker thread, it re-invokes itself on the UI thread through the
    ''' synchronous Invoke, so the worker waits until the labels are set. A labelText of Nothing
    ''' leaves ToolStripStatusLabel6 unchanged, while an empty string clears it.
    ''' </summary>
    Private Sub SetSmsStatus(ByVal remainText As String, ByVal labelText As String)
        If Me.InvokeRequired Then
            Me.Invoke(New Action(Of String, String)(AddressOf SetSmsStatus), remainText, labelText)
            Return
        End If
        SmsRemain.Text = remainText
        If labelText IsNot Nothing Then
            ToolStripStatusLabel6.Text = labelText
        End If
    End Sub

End Class
