Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

''' <summary>SMS settings, the SMS page, queueing on a receipt and MainForm's background sender.</summary>
Public Class SmsTests
    Implements IDisposable
    ''' <summary>
    ''' Reflection flags for private instance members. Client uses them to read a page's or window's
    ''' SMS_Service field, which is not public.
    ''' </summary>
    Const NonPublic = BindingFlags.NonPublic Or BindingFlags.Instance
    ''' <summary>
    ''' xUnit builds a new instance of the test class for each test and disposes it afterwards.
    ''' These fields therefore capture the shared licence, plan and rights values before a test
    ''' changes them, and Dispose writes them back.
    ''' </summary>
    ReadOnly Owzan As Boolean = PrjVariant.Owzan, SoftPlan As String = PrjVariant.SoftPlan
    ReadOnly EditSeting As Boolean = PrjVariant.UserEditSeting, EditSMS As Boolean = PrjVariant.UserEditSMS

    ''' <summary>Leaves the licence, rights and SMS settings as they were, so no later test sends or queues SMS.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        PrjVariant.Owzan = Owzan
        PrjVariant.SoftPlan = SoftPlan
        PrjVariant.UserEditSeting = EditSeting
        PrjVariant.UserEditSMS = EditSMS
        ' With no start or end text and every field flag off, saving a receipt queues no row, as
        ' ReceiptWithAnEmptyTextQueuesNothing checks. This keeps later tests from filling Tbl_SMS.
        QueueSettings()
        ' These three flags are reset to False rather than to captured values, so any following
        ' test starts with sending, auto-sending and the credit check off.
        PrjVariant.SmsendEn = False
        PrjVariant.SmsAutoSendEn = False
        PrjVariant.SmsCriditCheckSign = False
    End Sub

    ''' <summary>The stand-in SMS service as a child process on a free port of 127.0.0.1.</summary>
    Private Class StandIn
        Implements IDisposable
        ''' <summary>
        ''' Url is the address a client is pointed at. LogPath is the file where the child process
        ''' records each message it accepted.
        ''' </summary>
        Public ReadOnly Url, LogPath As String
        ReadOnly Proc As Process

        Sub New(user As String, pass As String, credit As Long)
            ' Binding port 0 makes the system pick a free loopback port. The probe is stopped so
            ' the child process can bind that same port.
            Dim probe As New TcpListener(IPAddress.Loopback, 0)
            probe.Start()
            Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
            probe.Stop()
            ' The "N" format gives 32 hex digits without dashes, so each instance has its own log
            ' file and never reads another test's messages.
            LogPath = Path.Combine(Path.GetTempPath(), "sms-" & Guid.NewGuid.ToString("N") & ".log")
            ' SmsService.exe must sit in the same directory as the test assembly.
            Dim exe = Path.Combine(Path.GetDirectoryName(GetType(SmsTests).Assembly.Location), "SmsService.exe")
            ' The arguments go in this order: program path, port, user, password, credit, log
            ' path. The two paths are quoted so a space in them cannot split an argument. Standard
            ' output is redirected so the constructor can read the child's first line.
            Proc = Process.Start(New ProcessStartInfo("mono", String.Join(" ", """" & exe & """", port, user, pass, credit, """" & LogPath & """")) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' This blocks until the child writes its first line. Requiring it to start with
            ' "listening" means the port is bound before any test points a client at Url.
            Assert.StartsWith("listening", Proc.StandardOutput.ReadLine())
            Url = "http://127.0.0.1:" & port & "/SmsV2.asmx"
        End Sub

        ''' <summary>The messages the service accepted: id, recipient, sender, text.</summary>
        Function Logged() As List(Of String())
            ' Until a message is accepted the file may not exist. An empty list is returned then,
            ' which lets the wrong-password test assert that nothing was logged.
            If Not File.Exists(LogPath) Then Return New List(Of String())
            ' Each log line is split on tabs and its first field is dropped. A line
            ' "x<tab>id<tab>to<tab>from<tab>text" becomes {id, to, from, text}, so tests read l(1)
            ' as recipient and l(3) as text.
            Return File.ReadAllLines(LogPath).Select(Function(l) l.Split(ControlChars.Tab).Skip(1).ToArray).ToList
        End Function

        Sub Dispose() Implements IDisposable.Dispose
            ' Kill only a process that is still running. Waiting for the exit before the delete
            ' lets the child release the log file first.
            If Not Proc.HasExited Then Proc.Kill()
            Proc.WaitForExit()
            File.Delete(LogPath)
        End Sub
    End Class

    ''' <summary>
    ''' Opens the database connection and sets the licence flag, the plan, both edit rights and user
    ''' 1. Saves and menu items then proceed unless a test clears one of these again.
    ''' </summary>
    Private Shared Sub BehindLicence()
        Program.Connect()
        PrjVariant.Owzan = True
        PrjVariant.SoftPlan = "Geplan"
        PrjVariant.UserEditSeting = True
        PrjVariant.UserEditSMS = True
        PrjVariant.CurUserID = 1
    End Sub

    ''' <summary>
    ''' Passing ID 0 to the insert-or-update procedure inserts a new person, and the RetID output
    ''' parameter carries back the new ID. The tests pass type codes 1, 2 and 3 for the seller,
    ''' buyer and driver they put on a receipt, and 4 for a person who is on no receipt.
    ''' </summary>
    Private Shared Function NewPerson(name As String, mobile As String, smsEn As Boolean, typeCode As Integer) As Integer
        Dim output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
        Db().Insert_Update_Tbl_Person(0, name, "", mobile, "", smsEn, typeCode, "", output)
        Return CInt(output.Value)
    End Function

    Private Shared Function Queue(name As String, mobile As String, registerDate As String, text As String) As Integer
        Dim output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
        ' The page count is Len(text) \ 65 + 1 with integer division: 64 characters give 1, 65
        ' give 2, 130 give 3. The caller's registerDate lets a test queue an older-dated row next
        ' to today's.
        Db().Insert_Update_Tbl_SMS(0, name, mobile, registerDate, TimeString, text, Len(text) \ 65 + 1, output)
        Return CInt(output.Value)
    End Function

    Private Shared Function Row(id As Integer) As Tbl_SMS
        ' Single throws when the ID matches no row or more than one.
        Return Db().Tbl_SMS.Single(Function(x) x.ID = id)
    End Function

    ''' <summary>The settings the sender reads, as MainForm's loadCurrentSMSSeting leaves them.</summary>
    Private Shared Sub SenderSettings(pass As String, Optional sendEn As Boolean = True)
        ' Passing sendEn False is how SenderDoesNothingWithSmsDisabled reaches the disabled path.
        ' Auto-send is always on and the credit check always off here.
        PrjVariant.SmsendEn = sendEn
        PrjVariant.SmsAutoSendEn = True
        PrjVariant.SmsServiceUser = "smsuser"
        PrjVariant.SmsServicePass = pass
        ' This sender number is what the sent test expects in the logged message's third field.
        PrjVariant.SmsServiceNubmber = "30001234"
        PrjVariant.SmsCriditCheckSign = False
    End Sub

    ''' <summary>The SMS client a page or the main window keeps (its SMS_Service field).</summary>
    Private Shared Function Client(owner As Object) As Object
        ' The field's value comes back as Object, so Url and GeCredit are reached through late
        ' binding on the client's own type.
        Return owner.GetType.GetField("SMS_Service", NonPublic).GetValue(owner)
    End Function

    ''' <summary>Opens the main window, points its SMS client at the stand-in and lets its SMS timer tick often.</summary>
    Private Shared Function OpenMain(url As String, pass As String, Optional sendEn As Boolean = True) As MainForm
        Dim main As New MainForm
        ' The timer is stopped before Show so no tick can send before the settings and the client
        ' URL below are in place.
        main.SmsTimer.Enabled = False
        main.Show()
        ' Loading the window reads the saved SMS settings into PrjVariant, as SaveAndLoadSettings
        ' checks. SenderSettings must come after this pump, or the load would overwrite it.
        Ui.Pump(100)
        SenderSettings(pass, sendEn)
        Client(main).Url = url
        ' A 200 ms tick lets WaitFor see a row change soon after it is queued.
        main.SmsTimer.Interval = 200
        main.SmsTimer.Enabled = True
        Return main
    End Function

    Private Shared Sub CloseMain(main As MainForm)
        ' Stopping the timer first means no new send starts. Waiting for the worker means no send
        ' in flight touches the window or the database after Close.
        main.SmsTimer.Enabled = False
        Ui.WaitFor(Function() Not main.BackgroundWorker1.IsBusy)
        ' SwitchUser is on only while the window closes and is cleared straight afterwards, so the
        ' next test sees it False.
        PrjVariant.SwitchUser = True
        main.Close()
        PrjVariant.SwitchUser = False
    End Sub

    <Fact>
    Public Sub SettingsPageSavesAndMainFormLoadsThem()
        Ui.Run(Sub()
                   BehindLicence()
                   ' The first settings row is captured so the Finally can write every SMS column
                   ' back after the page saved its own values.
                   Dim old = Db().Tbl_SoftwareSeting.First
                   ' The auto-send choice is also kept in the application setting store, read with
                   ' "False" when absent, so it is saved and restored separately from the database
                   ' row.
                   Dim oldAuto = GetSetting("OWN", "BelneNix", "SmsAutoSend", "False")
                   Try
                       SaveAndLoadSettings()
                   Finally
                       ' The procedure takes the SMS columns in this order, so every value the
                       ' page overwrote returns to what it was before the test.
                       Db().Update_SMSSeting_Tbl_SoftwareSeting(old.ID, old.SmsServiceNubmber, old.SmsServiceUser, old.SmsServicePass, old.SmsLenght, old.SmsStartText, old.SmsEndText, old.SmsSendEn, old.SmsSendAuto, old.SmsReceiptNumber, old.SmsLPNumber, old.SmsWare, old.SmsSeller, old.SmsBuyer, old.SmsDriver, old.SmsOrigin, old.SmsDestination, old.SmsOpType, old.SmsTruckType, old.SmsNetWeight, New Data.Entity.Core.Objects.ObjectParameter("RetID", 0))
                       SaveSetting("OWN", "BelneNix", "SmsAutoSend", oldAuto)
                   End Try
               End Sub)
    End Sub

    Private Shared Sub SaveAndLoadSettings()
        Dim page = Ui.Show(New UCSmsSetting)
        page.TXBServiceNumber.Text = "30007777"
        page.TXBServiceUser.Text = "user-a"
        page.TXBServicePass.Text = "pass-a"
        ' The length is typed as text and must come back as the integer 3 in PrjVariant.SmsLenght.
        page.TXBSmsLenght.Text = "3"
        page.TXBStartText.Text = "سلام"
        page.TXBEndText.Text = "باسکول"
        page.CBXSmsSendEn.Checked = True
        page.CBXSmsSendAuto.Checked = True
        ' Six field boxes are ticked and five cleared. The checks after loading can then tell
        ' whether any flag was saved into or read from the wrong column.
        For Each box In {page.CBXReceiptNumber, page.CBXWare, page.CBXBuyer, page.CBXOrigin, page.CBXOpType, page.CBXNetWeight}
            box.Checked = True
        Next
        For Each box In {page.CBXLPNumber, page.CBXSeller, page.CBXDriver, page.CBXDestination, page.CBXTruckType}
            box.Checked = False
        Next
        page.BTXSave.PerformClick()
        ' Ui.Messages holds the message box texts shown since the test began. Exactly one, the
        ' save confirmation, is expected.
        Assert.Equal({"اطلاعات بدرستی ثبت شد"}, Ui.Messages)
        page.FindForm.Close()

        ' A fresh page reads from storage, so these values prove the save and not the first page's
        ' controls.
        Dim again = Ui.Show(New UCSmsSetting)
        Assert.Equal("pass-a", again.TXBServicePass.Text)
        Assert.True(again.CBXSmsSendAuto.Checked)
        Assert.False(again.CBXSeller.Checked)
        again.FindForm.Close()

        ' Only the window's load fills PrjVariant here. Its SMS timer is stopped so nothing is
        ' sent with the settings just saved.
        Dim main As New MainForm
        main.SmsTimer.Enabled = False
        main.Show()
        Ui.Pump(100)
        Assert.Equal("30007777", PrjVariant.SmsServiceNubmber)
        Assert.Equal("user-a", PrjVariant.SmsServiceUser)
        Assert.Equal("pass-a", PrjVariant.SmsServicePass)
        Assert.Equal(3, PrjVariant.SmsLenght)
        Assert.Equal("سلام", PrjVariant.SmsStartText)
        Assert.Equal("باسکول", PrjVariant.SmsEndText)
        Assert.True(PrjVariant.SmsendEn)
        Assert.True(PrjVariant.SmsAutoSendEn)
        ' CBXSeller is kept in PrjVariant.Smseller and CBXLPNumber in SmsLpNumber. The two arrays
        ' compare the five ticked and the five cleared flags in order, and OpType is checked on
        ' its own.
        Assert.Equal({True, True, True, True, True},
                     {PrjVariant.SmsReceiptNumber, PrjVariant.SmsWare, PrjVariant.SmsBuyer, PrjVariant.SmsOrigin, PrjVariant.SmsNetWeight})
        Assert.True(PrjVariant.SmsOpType)
        Assert.Equal({False, False, False, False, False},
                     {PrjVariant.SmsLpNumber, PrjVariant.Smseller, PrjVariant.SmsDriver, PrjVariant.SmsDestination, PrjVariant.SmsTruckType})
        CloseMain(main)
    End Sub

    <Fact>
    Public Sub SettingsSaveNeedsTheLicence()
        Ui.Run(Sub()
                   BehindLicence()
                   ' Only the licence flag is cleared after BehindLicence, so the refusal below
                   ' can only come from it.
                   PrjVariant.Owzan = False
                   Dim page = Ui.Show(New UCSmsSetting)
                   Dim before = Db().Tbl_SoftwareSeting.First.SmsServiceUser
                   ' A random user name makes it impossible for the unchanged column to equal the
                   ' typed value by chance.
                   page.TXBServiceUser.Text = "refused-" & Guid.NewGuid.ToString("N").Substring(0, 8)
                   page.BTXSave.PerformClick()
                   Assert.Equal({"تایید اعتبار قفل سخت افزاری انجام نشده است"}, Ui.Messages)
                   Assert.Equal(before, Db().Tbl_SoftwareSeting.First.SmsServiceUser)
                   page.FindForm.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub MenuOpensTheSmsPagesOnlyOnTheirPlansAndRights()
        Ui.Run(Sub()
                   BehindLicence()
                   Dim main As New MainForm
                   ' The SMS timer stays off so no send runs while the menu is exercised.
                   main.SmsTimer.Enabled = False
                   ' The start picture would otherwise take the panel on the timer's first tick.
                   main.BackGroundTimer.Enabled = False
                   main.Show()
                   Ui.Pump(100)
                   ' Each page opens as the only control in PanelMain, so Controls(0) is the page
                   ' just opened.
                   main.ButtonItem3.RaiseClick()
                   Dim settings = Assert.IsType(Of UCSmsSetting)(main.PanelMain.Controls(0))
                   main.BI_SMS.RaiseClick()
                   Assert.IsType(Of UCSms)(main.PanelMain.Controls(0))
                   ' Opening the SMS page disposed the settings page it replaced.
                   Assert.True(settings.IsDisposed)
                   ' Without the SMS edit right, the same menu item shows the access-denied page
                   ' instead.
                   PrjVariant.UserEditSMS = False
                   main.BI_SMS.RaiseClick()
                   Assert.IsType(Of UCAccessDenied)(main.PanelMain.Controls(0))
                   ' Under plan "Stplan" this item shows the plan message and leaves the
                   ' access-denied page in place.
                   PrjVariant.SoftPlan = "Stplan"
                   main.ButtonItem23.RaiseClick()
                   Assert.Equal({"ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد"}, Ui.Messages)
                   Assert.IsType(Of UCAccessDenied)(main.PanelMain.Controls(0))
                   CloseMain(main)
               End Sub)
    End Sub

    ''' <summary>
    ''' Weighs a new plate in and out on the receipt page with SMS sending on, for the given people, and
    ''' saves it, printing it only when print is given; returns the receipt number, date and plate parts the
    ''' page used, and print gets what the report viewer was shown.
    ''' </summary>
    Private Shared Function SaveCompleteReceipt(seller As Integer, Optional buyer As Integer = 2, Optional driver As Integer = 3, Optional print As String() = Nothing) As String()
        Dim page = Ui.Show(New UCReceiptOperation)
        Try
            Dim plate = ReceiptTests.NewPlate()
            ReceiptTests.EnterPlate(page, plate)
            page.CBXSeller.SelectedValue = seller
            page.CBXBuyer.SelectedValue = buyer
            page.CBXDriver.SelectedValue = driver
            ' The first weight is 20000 and the second 7500, so the net is 20000 - 7500 = 12500,
            ' the figure the queue test expects in the message.
            PrjVariant.Weight = 20000
            page.BTXReadFirstWeight.PerformClick()
            PrjVariant.Weight = 7500
            page.BTXReadSecondWeight.PerformClick()
            ' Sending is switched on just before the save. The Finally switches it off, so later
            ' code sees it False.
            PrjVariant.SmsendEn = True
            ' The answer goes to the print question after saving: No skips printing, Yes prints.
            Ui.Answer = If(print Is Nothing, DialogResult.No, DialogResult.Yes)
            If print IsNot Nothing Then
                ' When a report window appears, the callback copies its report source text into
                ' print(0), so the caller's array carries it back, and then closes the window.
                Ui.When(Function() Ui.OpenForm(Of ReportForm)() IsNot Nothing,
                        Sub()
                            print(0) = Ui.OpenForm(Of ReportForm)().CrystalReportViewer1.ReportSource.ToString
                            Ui.OpenForm(Of ReportForm)().Close()
                        End Sub)
            End If
            WithReportFile(Sub() page.BTXSave.PerformClick())
            ' Returns the receipt number, the date and the four plate parts in the order
            ' EnterPlate used. The expected message puts them as r(3)-r(2)-r(4)-r(5).
            Return {page.TXBReceiptNumber.Text, page.MTXBDate.Text, plate(0), plate(1), plate(2), plate(3)}
        Finally
            ' Yes is restored as the standing answer for message boxes in later steps.
            Ui.Answer = DialogResult.Yes
            PrjVariant.SmsendEn = False
            page.FindForm.Close()
        End Try
    End Function

    ''' <summary>
    ''' Sets the start and end text and clears all eleven field flags. Tests then switch on only the
    ''' flags they check.
    ''' </summary>
    Private Shared Sub QueueSettings(Optional startText As String = "", Optional endText As String = "")
        PrjVariant.SmsStartText = startText
        PrjVariant.SmsEndText = endText
        PrjVariant.SmsReceiptNumber = False
        PrjVariant.SmsLpNumber = False
        PrjVariant.SmsWare = False
        PrjVariant.Smseller = False
        PrjVariant.SmsBuyer = False
        PrjVariant.SmsDriver = False
        PrjVariant.SmsOrigin = False
        PrjVariant.SmsDestination = False
        PrjVariant.SmsOpType = False
        PrjVariant.SmsTruckType = False
        PrjVariant.SmsNetWeight = False
    End Sub

    <Fact>
    Public Sub ReceiptQueuesTheSettingsTextForEachPersonWithSms()
        Ui.Run(Sub()
                   BehindLicence()
                   ' Six hex digits end every name this test creates, so the query below finds
                   ' only this test's people and rows.
                   Dim tag = Guid.NewGuid.ToString("N").Substring(0, 6)
                   Dim seller = NewPerson("فروشنده " & tag, "09120000001", True, 1)
                   ' The buyer is on the receipt but has SMS off. The fourth person has SMS on but
                   ' is on no receipt. The expected rows show the buyer gets none and the fourth
                   ' person gets one.
                   Dim buyer = NewPerson("خریدار " & tag, "09120000002", False, 2)
                   Dim driver = NewPerson("راننده " & tag, "09120000003", True, 3)
                   NewPerson("مدیر " & tag, "09120000004", True, 4)
                   QueueSettings("سلام", "پایان")
                   ' Five fields are on: receipt number, plate, seller, buyer and net weight. The
                   ' expected text holds those lines, plus the date, between the start and end
                   ' text.
                   PrjVariant.SmsReceiptNumber = True
                   PrjVariant.SmsLpNumber = True
                   PrjVariant.Smseller = True
                   PrjVariant.SmsBuyer = True
                   PrjVariant.SmsNetWeight = True
                   ' A one-element array lets SaveCompleteReceipt hand back the report source it
                   ' saw.
                   Dim printed(0) As String
                   Dim r = SaveCompleteReceipt(seller, buyer, driver, printed)
                   Dim number = r(0)
                   ' The printed report selects the highest receipt ID with this number, written
                   ' as a selection formula followed by a line break.
                   Assert.Contains("{Vw_ReceiptData.ID}=" & Db().Tbl_ReceiptData.Where(Function(x) x.ReceiptNumber = number).Max(Function(x) x.ID) & Environment.NewLine, printed(0))

                   Dim nl = Environment.NewLine
                   Dim text = "سلام" & nl & "قبض:" & r(0) & nl & "تاریخ:" & r(1) & nl & "پلاک:" & r(3) & "-" & r(2) & "-" & r(4) & "-" & r(5) & nl &
                              "فروشنده:فروشنده " & tag & nl & "خریدار:خریدار " & tag & nl & "خالص:12500" & nl & "پایان"
                   ' Ordering by ID gives the rows in the order they were queued.
                   Dim rows = Db().Tbl_SMS.Where(Function(x) x.PersonName.EndsWith(" " & tag)).OrderBy(Function(x) x.ID).ToList
                   ' A single message both confirms the save and asks about printing.
                   Assert.Equal({"اطلاعات بدرستی ثبت شد آیا مایل به چاپ قبض هستید"}, Ui.Messages)
                   Assert.Equal({"فروشنده " & tag, "راننده " & tag, "مدیر " & tag}, rows.Select(Function(x) x.PersonName))
                   Assert.Equal({"09120000001", "09120000003", "09120000004"}, rows.Select(Function(x) x.PersonMobile))
                   Dim today = New TarikhShamsi().TarikhRuz()
                   For Each queued In rows
                       Assert.Equal(text, queued.MessageContent)
                       Assert.Equal(Len(text) \ 65 + 1, queued.SmsLenght)
                       Assert.Equal(today, queued.RegisterDate)
                       ' New rows start at status 0. The sender tests wait for exactly this value
                       ' to change.
                       Assert.Equal(0, queued.SMSStatus)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ReceiptWithAnEmptyTextQueuesNothing()
        Ui.Run(Sub()
                   BehindLicence()
                   Dim tag = Guid.NewGuid.ToString("N").Substring(0, 6)
                   Dim seller = NewPerson("فروشنده " & tag, "09120000001", True, 1)
                   QueueSettings()
                   SaveCompleteReceipt(seller)
                   ' Empty start and end text with every flag off yields no row, even for a seller
                   ' with SMS on.
                   Assert.False(Db().Tbl_SMS.Any(Function(x) x.PersonName = "فروشنده " & tag))
               End Sub)
    End Sub

    <Fact>
    Public Sub SenderMarksARowSentWhenTheServiceAcceptsIt()
        Ui.Run(Sub()
                   BehindLicence()
                   Using service As New StandIn("smsuser", "smspass", 1000)
                       Dim text = "توزین " & Guid.NewGuid.ToString("N")
                       ' This row carries today's date.
                       Dim id = Queue("گیرنده", "09121112233", New TarikhShamsi().TarikhRuz(), text)
                       ' This row shares the text but carries an older date, and it must still be
                       ' at status 0 after the sender has run.
                       Dim old = Queue("گیرنده قدیمی", "09121112234", "1400/01/01", text)
                       Dim main = OpenMain(service.Url, "smspass")
                       ' Polls until the sender changes the status away from 0. The message is
                       ' shown when the wait gives up.
                       Assert.True(Ui.WaitFor(Function() Row(id).SMSStatus <> 0), "the row was not sent")
                       ' The window is closed before the row is read, and CloseMain waits for the
                       ' worker, so no write is still under way.
                       CloseMain(main)
                       Dim sent = Row(id)
                       ' Finds the accepted message by its unique text. Fields 1 and 2 are the
                       ' recipient and the sender number from SenderSettings.
                       Dim logged = service.Logged.Single(Function(l) l(3) = text)
                       Assert.Equal({"09121112233", "30001234"}, {logged(1), logged(2)})
                       Assert.Equal(1, sent.SMSStatus)
                       Assert.Equal("ارسال شده", sent.SMSStatusName)
                       ' The row keeps the ID the service gave the message.
                       Assert.Equal(logged(0), sent.SmsID)
                       Assert.Equal(New TarikhShamsi().TarikhRuz(), sent.SendDate)
                       Assert.Equal(0, Row(old).SMSStatus)
                       ' The window's credit label shows the client's GeCredit answer for the same
                       ' user and password, as a string.
                       Assert.Equal(CStr(Client(main).GeCredit("smsuser", "smspass")), main.SmsRemain.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub SenderMarksARowFailedWhenTheServiceRefusesIt()
        Ui.Run(Sub()
                   BehindLicence()
                   Using service As New StandIn("smsuser", "smspass", 1000)
                       ' The service refuses this malformed number. The row moves to status 3 with
                       ' error code -3, and no message is logged.
                       Dim id = Queue("بدون شماره", "0912-bad", New TarikhShamsi().TarikhRuz(), "توزین " & Guid.NewGuid.ToString("N"))
                       Dim main = OpenMain(service.Url, "smspass")
                       Assert.True(Ui.WaitFor(Function() Row(id).SMSStatus <> 0), "the row was not tried")
                       CloseMain(main)
                       Dim failed = Row(id)
                       Assert.Equal(3, failed.SMSStatus)
                       Assert.Equal("خطا در ارسال", failed.SMSStatusName)
                       Assert.Equal(-3, failed.ErrorCode)
                       Assert.DoesNotContain(service.Logged, Function(l) l(1) = "0912-bad")
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub SenderKeepsTheRowQueuedOnAWrongPassword()
        Ui.Run(Sub()
                   BehindLicence()
                   Using service As New StandIn("smsuser", "smspass", 1000)
                       Dim id = Queue("گیرنده", "09121112233", New TarikhShamsi().TarikhRuz(), "توزین " & Guid.NewGuid.ToString("N"))
                       Dim main = OpenMain(service.Url, "wrong")
                       ' A wrong password shows the low-credit text in the label. The row stays
                       ' queued and the service logs nothing.
                       Assert.True(Ui.WaitFor(Function() main.SmsRemain.Text = "کمبود اعتبار"), main.SmsRemain.Text)
                       CloseMain(main)
                       Assert.Equal(0, Row(id).SMSStatus)
                       Assert.Empty(service.Logged)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub SenderDoesNothingWithSmsDisabled()
        Ui.Run(Sub()
                   BehindLicence()
                   ' Port 9 on loopback is given as the URL. With sending disabled, the test only
                   ' waits for the label to show the disabled text.
                   Dim main = OpenMain("http://127.0.0.1:9/SmsV2.asmx", "smspass", False)
                   Assert.True(Ui.WaitFor(Function() main.SmsRemain.Text = "غیر فعال"), main.SmsRemain.Text)
                   CloseMain(main)
               End Sub)
    End Sub

    <Fact>
    Public Sub SmsPageShowsTheMessagesAndTheCredit()
        Ui.Run(Sub()
                   BehindLicence()
                   ' A credit of 777 is set so the page's credit label can be matched.
                   Using service As New StandIn("smsuser", "smspass", 777)
                       SenderSettings("smspass")
                       Dim text = "توزین " & Guid.NewGuid.ToString("N")
                       Dim queued = Queue("گیرنده", "09121112233", New TarikhShamsi().TarikhRuz(), text)
                       Dim sent = Queue("گیرنده دوم", "09121112234", New TarikhShamsi().TarikhRuz(), text)
                       Dim output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
                       ' Marks the second row as status 1 with service ID "42", so the page shows
                       ' one sent and one queued row with the same text.
                       Db().Update_SMSStatus_Tbl_SMS(sent, "1403/05/20", "10:00:00", 1, "ارسال شده", 0, "0", "42", output)
                       Dim page = New UCSms
                       ' The page's own client, pointed at the stand-in before the page loads.
                       Client(page).Url = service.Url
                       Ui.Show(page)
                       Dim rows = page.RGVSms.ChildRows.Where(Function(r) CStr(r.Cells("MessageContent").Value) = text).ToList
                       ' The page lists the sent row before the queued one. Both statuses and the
                       ' sent row's ID are checked in that order.
                       Assert.Equal({"ارسال شده", "در صف ارسال"}, rows.Select(Function(r) CStr(r.Cells("SMSStatusName").Value)))
                       Assert.Equal("42", rows(0).Cells("SmsID").Value)
                       Assert.Contains("777", page.LBLCredit.Text)
                       page.FindForm.Close()
                   End Using
               End Sub)
    End Sub
End Class
