''' <summary>
''' The weight display and counter (UCGaugeControl), the indicator, camera and gate settings pages and
''' the camera page, against the real database. The settings tables hold one row each, so a test that
''' changes one puts it back.
''' </summary>
Public Class DevicesTests
    ''' <summary>
    ''' Confirmation text a settings page shows after a successful save; tests compare Ui.Messages
    ''' with a one-item array of it, so exactly one message must have appeared.
    ''' </summary>
    Private Const Saved As String = "اطلاعات بدرستی ثبت شد"

    ''' <summary>
    ''' Reads the running weighing count from the settings row; First fails on an empty table and
    ''' Value fails when the column is null, so both must be present.
    ''' </summary>
    Private Shared Function Counter() As Long
        Return Db.Tbl_SoftwareSeting.First.WeightingCounter.Value
    End Function

    ''' <summary>Sets PrjVariant.Weight and lets the gauge's timer (100 ms) tick a few times.</summary>
    Private Shared Sub Weigh(weight As Single)
        ' Every gauge test sets the shared weight through here, so the page sees each value for
        ' several ticks before the next assertion reads its labels, dial or counter.
        PrjVariant.Weight = weight
        Ui.Pump(350)
    End Sub

    ''' <summary>Runs body with page shown in a window, then closes the window (stopping its timers).</summary>
    Private Shared Sub WithPage(Of T As Control)(page As T, body As Action(Of T))
        Ui.Show(page)
        ' The Finally closes the window even when an assertion in body throws, so a failed test
        ' leaves no timer still reading the shared weight during later tests.
        Try
            body(page)
        Finally
            page.FindForm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes a saved copy of the port row back through the indicator and gate update procedures;
    ''' together they cover every column the indicator and gate tests change, and the one output
    ''' parameter serves both calls because its returned ID is never read.
    ''' </summary>
    Private Shared Sub RestorePorts(p As Tbl_PortSeting)
        Dim output As New System.Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
        Db.Update_Indicator_Tbl_PortSeting(p.ID, p.IDIndicator, p.IndicatorName, p.IndicatorBaudRate, p.IndicatorParity, p.IndicatorDatabit,
                                           p.IndicatorStopBit, p.Comport, p.StartCode, p.NumberOfByte, p.StartWeight, p.NumberOfWeight, output)
        Db.Update_GatePort_Tbl_PortSeting(p.ID, p.GateControlPort, output)
    End Sub

    Private Shared Sub SetCamera(width As Integer?, length As Integer?, size As Integer?, receiptPic As Boolean?)
        ' Updates the settings row with ID 1, which the other tests read back through First as the
        ' table's only row.
        Db.Update_CameraSeting_Tbl_SoftwareSeting(1, width, length, size, receiptPic, New System.Data.Entity.Core.Objects.ObjectParameter("RetID", 0))
    End Sub

    <Fact>
    Public Sub GaugeShowsTheWeightAndCountsOneWeighingPerRiseAboveTheSetPoint()
        Ui.Run(Sub()
                   Program.Connect()
                   ' The set point comes from the database, so the weights below are offsets from
                   ' it rather than fixed numbers.
                   Dim setPoint = Db.Tbl_SoftwareSeting.First.WeightingCounterSet.Value
                   ' Starting at zero puts the gauge below the set point, so the first rise
                   ' counts.
                   PrjVariant.Weight = 0
                   WithPage(New UCGaugeControl,
                            Sub(gauge)
                                Dim before = Counter()
                                ' Crossing from below to setPoint + 500 counts one weighing; with
                                ' a set point of 2000, for example, the label reads 2500 and the
                                ' pointer 2.5.
                                Weigh(setPoint + 500)
                                Assert.Equal(CStr(setPoint + 500), gauge.LblWeight.Text)
                                ' The dial is in thousands: the pointer holds weight / 1000,
                                ' compared to three decimals.
                                Assert.Equal((setPoint + 500) / 1000, gauge.GaugeControl.CircularScales(0).Pointers("Pointer1").Value, 3)
                                Assert.Equal(before + 1, Counter())
                                ' Staying above, or falling only to the set point, counts nothing and does not re-arm.
                                Weigh(setPoint + 900)
                                Weigh(setPoint)
                                Weigh(setPoint + 700)
                                Assert.Equal(before + 1, Counter())
                                ' Below it re-arms; a weight equal to it still counts nothing.
                                Weigh(0)
                                Weigh(setPoint)
                                Assert.Equal(before + 1, Counter())
                                ' One unit above the set point is enough, so the count needs a
                                ' weight strictly greater than the set point.
                                Weigh(setPoint + 1)
                                Assert.Equal(before + 2, Counter())
                            End Sub)
                   ' The weight is shared, so it is put back to zero for later tests and pages.
                   PrjVariant.Weight = 0
               End Sub)
    End Sub

    <Fact>
    Public Sub GaugeShowsOverCapacityAboveItsLimitAndPinsTheDial()
        Ui.Run(Sub()
                   Program.Connect()
                   WithPage(New UCGaugeControl,
                            Sub(gauge)
                                Dim pointer = gauge.GaugeControl.CircularScales(0).Pointers("Pointer1")
                                ' 59000 is still in range: unit text and green colour.
                                Weigh(59000)
                                Assert.Equal("کیلوگرم", gauge.LblWeightUnit.Text)
                                Assert.Equal(Color.Green, gauge.LblWeightUnit.ForeColor)
                                Assert.Equal(59.0, pointer.Value, 3)
                                ' One unit more switches to the over-capacity text in red, so
                                ' 59000 is the last weight in range.
                                Weigh(59001)
                                Assert.Equal("خارج از ظرفیت", gauge.LblWeightUnit.Text)
                                Assert.Equal(Color.Red, gauge.LblWeightUnit.ForeColor)
                                ' The label still shows the raw weight while the pointer stops at
                                ' 100, the top of the dial.
                                Weigh(150000)
                                Assert.Equal("150000", gauge.LblWeight.Text)
                                Assert.Equal(100.0, pointer.Value, 3)
                                ' A negative weight pins the pointer at 0 instead of going below
                                ' the dial.
                                Weigh(-20)
                                Assert.Equal(0.0, pointer.Value, 3)
                            End Sub)
                   PrjVariant.Weight = 0
               End Sub)
    End Sub

    <Fact>
    Public Sub IndicatorPageSavesItsValuesAndTheGaugeUsesThemAtItsNextLoad()
        Ui.Run(Sub()
                   Program.Connect()
                   ' AsNoTracking gives a detached copy that keeps the values from before the
                   ' test, which RestorePorts writes back at the end.
                   Dim original = Db.Tbl_PortSeting.AsNoTracking.First
                   ' An eight-character random name makes the name check below depend on this
                   ' run's save, not on a value left by an earlier run.
                   Dim name = "Ind-" & Guid.NewGuid.ToString("N").Substring(0, 8)
                   Try
                       WithPage(New UCIndicator,
                                Sub(page)
                                    ' The page loads the current row into its fields when shown.
                                    Assert.Equal(original.Comport, page.TXBComport.Text)
                                    Assert.Equal(CStr(original.IndicatorBaudRate), page.CBXBaudRate.Text)
                                    ' Each value stays inside the limits the refusal test probes:
                                    ' ID below 256, start weight below 300, byte and weight counts
                                    ' above 0.
                                    page.TXBIndicatorID.Text = "14"
                                    page.TXBIndicatorName.Text = name
                                    page.TXBComport.Text = "COM7"
                                    page.CBXBaudRate.SelectedItem = "19200"
                                    page.CBXParity.SelectedItem = "E"
                                    page.CBXDatabit.SelectedItem = "7"
                                    page.CBXStopBit.SelectedItem = "1.5"
                                    page.TXBStartCode.Text = "3"
                                    page.TXBNumberOfByte.Text = "12"
                                    page.TXBStartWeight.Text = "4"
                                    page.TXBNumberOfWeight.Text = "7"
                                    page.BTXSave.PerformClick()
                                    Assert.Equal({Saved}, Ui.Messages)
                                End Sub)
                       Dim row = Db.Tbl_PortSeting.First
                       ' The numeric columns are compared as one array and the text columns on the
                       ' next line.
                       Assert.Equal({14, 19200, 7, 3, 12, 4, 7}, {row.IDIndicator, row.IndicatorBaudRate, row.IndicatorDatabit, row.StartCode, row.NumberOfByte, row.StartWeight, row.NumberOfWeight})
                       Assert.Equal({name, "E", "1.5", "COM7"}, {row.IndicatorName, row.IndicatorParity, row.IndicatorStopBit, row.Comport})
                       ' A new gauge reads the port row when it loads, which fills the serial
                       ' settings in PrjVariant; the data bits are held as a Byte there, hence
                       ' CByte.
                       WithPage(New UCGaugeControl,
                                Sub(gauge)
                                    Assert.Equal("COM7", PrjVariant.Comport)
                                    Assert.Equal(19200, PrjVariant.IndicatorBaudRate)
                                    Assert.Equal("E", PrjVariant.IndicatorParity)
                                    Assert.Equal(CByte(7), PrjVariant.IndicatorDatabit)
                                    Assert.Equal("1.5", PrjVariant.IndicatorStopBit)
                                End Sub)
                   Finally
                       ' Runs even when an assertion failed, so the single port row is never left
                       ' with the test's values.
                       RestorePorts(original)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub IndicatorPageRefusesAnEmptyOrOutOfRangeField()
        Ui.Run(Sub()
                   Program.Connect()
                   Dim before = Db.Tbl_PortSeting.AsNoTracking.First
                   Try
                       WithPage(New UCIndicator,
                                Sub(page)
                                    ' Each case pairs a field with a bad value: a blank name (a
                                    ' single space counts as empty), an empty port and start code,
                                    ' an ID of 256 and a start weight of 300 above range, zero
                                    ' byte and weight counts, and no parity; the combo box's
                                    ' Nothing is never assigned, since combo boxes are cleared by
                                    ' index instead.
                                    Dim cases As New List(Of Tuple(Of Control, String)) From {
                                        Tuple.Create(Of Control, String)(page.TXBIndicatorName, " "),
                                        Tuple.Create(Of Control, String)(page.TXBComport, ""),
                                        Tuple.Create(Of Control, String)(page.TXBIndicatorID, "256"),
                                        Tuple.Create(Of Control, String)(page.TXBStartCode, ""),
                                        Tuple.Create(Of Control, String)(page.TXBNumberOfByte, "0"),
                                        Tuple.Create(Of Control, String)(page.TXBStartWeight, "300"),
                                        Tuple.Create(Of Control, String)(page.TXBNumberOfWeight, "0"),
                                        Tuple.Create(Of Control, String)(page.CBXParity, Nothing)}
                                    For Each c In cases
                                        ' The loaded value is kept so the field can be made valid
                                        ' again before the next case.
                                        Dim good = c.Item1.Text
                                        If TypeOf c.Item1 Is ComboBox Then DirectCast(c.Item1, ComboBox).SelectedIndex = -1 Else c.Item1.Text = c.Item2
                                        ' A good value elsewhere is kept: the name is changed too, and must not reach the table.
                                        If c.Item1 IsNot page.TXBIndicatorName Then page.TXBIndicatorName.Text = "Refused"
                                        page.BTXSave.PerformClick()
                                        ' The error provider must mark the very field that holds
                                        ' the bad value.
                                        Assert.NotEqual("", page.ErrorMessage.GetError(c.Item1))
                                        Assert.Empty(Ui.Messages)
                                        Dim row = Db.Tbl_PortSeting.First
                                        ' Name and start code unchanged in the table shows that a
                                        ' refused save writes no column at all.
                                        Assert.Equal(before.IndicatorName, row.IndicatorName)
                                        Assert.Equal(before.StartCode, row.StartCode)
                                        ' A combo box is restored by selecting its old text;
                                        ' assigning Text would not reselect an item.
                                        If TypeOf c.Item1 Is ComboBox Then DirectCast(c.Item1, ComboBox).SelectedItem = good Else c.Item1.Text = good
                                        ' The name goes back too, so the next case has only its
                                        ' own bad field.
                                        page.TXBIndicatorName.Text = before.IndicatorName
                                    Next
                                End Sub)
                   Finally
                       RestorePorts(before)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CameraSettingsAreSavedAndReadBack()
        Ui.Run(Sub()
                   Program.Connect()
                   Dim original = Db.Tbl_SoftwareSeting.AsNoTracking.First
                   Try
                       WithPage(New UCCameraSeting,
                                Sub(page)
                                    ' Checking the receipt-picture box comes first; the reload
                                    ' below expects the width field to be enabled when this box is
                                    ' checked.
                                    page.CBXReceiptPic.Checked = True
                                    page.TXBPictureWidth.Text = "1500"
                                    page.TXBPictureLenght.Text = "1100"
                                    page.TXBPictureSize.Text = "250"
                                    page.BTXSave.PerformClick()
                                    Assert.Equal({Saved}, Ui.Messages)
                                End Sub)
                       ' A fresh page reads its values from the table, so this proves the save
                       ' reached the database and not just the first page's controls.
                       WithPage(New UCCameraSeting,
                                Sub(page)
                                    Assert.True(page.CBXReceiptPic.Checked)
                                    Assert.True(page.TXBPictureWidth.Enabled)
                                    Assert.Equal({"1500", "1100", "250"}, {page.TXBPictureWidth.Text, page.TXBPictureLenght.Text, page.TXBPictureSize.Text})
                                End Sub)
                   Finally
                       ' The original camera values are written back in Finally even when an
                       ' assertion failed.
                       SetCamera(original.Picturewidth, original.PictureLenght, original.PictureSize, original.ReceiptPicEn)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CameraSettingOverItsLimitIsRefused()
        Ui.Run(Sub()
                   Program.Connect()
                   Dim before = Db.Tbl_SoftwareSeting.AsNoTracking.First
                   WithPage(New UCCameraSeting,
                            Sub(page)
                                ' The box is checked first so the three size fields are in play
                                ' while each is tested.
                                page.CBXReceiptPic.Checked = True
                                For Each box In {page.TXBPictureWidth, page.TXBPictureLenght, page.TXBPictureSize}
                                    Dim good = box.Text
                                    ' 2001 is tried in one field at a time, the other two keeping
                                    ' their loaded values, and the error provider must mark that
                                    ' field.
                                    box.Text = "2001"
                                    page.BTXSave.PerformClick()
                                    Assert.NotEqual("", page.ErrorMessage.GetError(box))
                                    box.Text = good
                                Next
                                ' Three refused saves must raise no confirmation.
                                Assert.Empty(Ui.Messages)
                            End Sub)
                   ' Nothing was saved, so the row is only compared and needs no restore.
                   Dim row = Db.Tbl_SoftwareSeting.First
                   Assert.Equal({before.Picturewidth, before.PictureLenght, before.PictureSize}, {row.Picturewidth, row.PictureLenght, row.PictureSize})
                   Assert.Equal(before.ReceiptPicEn, row.ReceiptPicEn)
               End Sub)
    End Sub

    <Fact>
    Public Sub CameraPageShowsAPictureOfTheConfiguredSize()
        Ui.Run(Sub()
                   Program.Connect()
                   Dim original = Db.Tbl_SoftwareSeting.AsNoTracking.First
                   Try
                       ' Only width and length are set here; the page must size both the picture
                       ' and its picture box to 321 by 234.
                       SetCamera(321, 234, Nothing, Nothing)
                       WithPage(New UCCamera,
                                Sub(page)
                                    Assert.Equal(New Size(321, 234), page.PBXCamera.Image.Size)
                                    Assert.Equal(New Size(321, 234), page.PBXCamera.Size)
                                End Sub)
                   Finally
                       ' Puts back just the two columns this test changed.
                       SetCamera(original.Picturewidth, original.PictureLenght, Nothing, Nothing)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub GatePortIsSavedAndReadBackAndAnEmptyOneRefused()
        Ui.Run(Sub()
                   Program.Connect()
                   Dim original = Db.Tbl_PortSeting.AsNoTracking.First
                   Try
                       WithPage(New UCGateControl,
                                Sub(page)
                                    ' The page loads the stored gate port when shown.
                                    Assert.Equal(original.GateControlPort, page.TXBGateControlPort.Text)
                                    page.TXBGateControlPort.Text = ""
                                    page.BTXSave.PerformClick()
                                    ' An empty port is refused on the field itself, with no
                                    ' confirmation.
                                    Assert.NotEqual("", page.ErrorMessage.GetError(page.TXBGateControlPort))
                                    Assert.Empty(Ui.Messages)
                                    ' Any non-empty text is taken as the port name, so a serial
                                    ' device path is stored unchanged.
                                    page.TXBGateControlPort.Text = "/dev/ttyS9"
                                    page.BTXSave.PerformClick()
                                    Assert.Equal({Saved}, Ui.Messages)
                                End Sub)
                       ' A new gate page reads the saved port back from the table, and a new gauge
                       ' loads it into PrjVariant at load time.
                       WithPage(New UCGateControl, Sub(page) Assert.Equal("/dev/ttyS9", page.TXBGateControlPort.Text))
                       WithPage(New UCGaugeControl, Sub(gauge) Assert.Equal("/dev/ttyS9", PrjVariant.GateControlPort))
                   Finally
                       ' Restores the original port row whether or not the assertions passed.
                       RestorePorts(original)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub DevicePagesOpenFromTheRibbonBehindTheirPlanAndRight()
        Ui.Run(Sub()
                   ' The plan is shared state, so its value is kept and restored after the run.
                   Dim plan = PrjVariant.SoftPlan
                   Dim opened As New List(Of String)
                   ' Set up before Program.Start, whose login callback below enters the password;
                   ' this body drives the main form once it exists and closes it in its Finally.
                   Ui.When(Function() Ui.OpenForm(Of MainForm)() IsNot Nothing,
                           Sub()
                               Dim main = Ui.OpenForm(Of MainForm)()
                               Try
                                   ' The home page comes first from the background timer; pages open after it.
                                   Assert.True(Ui.WaitFor(Function() main.PanelMain.Controls.OfType(Of UCPictureBoxMain).Any, 10))
                                   ' Clears earlier messages, raises the ribbon item's click and
                                   ' returns the refusal text if one appeared, otherwise the type
                                   ' name of the first control in the main panel, that is, the
                                   ' page now shown.
                                   Dim click = Function(item As DevComponents.DotNetBar.ButtonItem) As String
                                                   Ui.Messages.Clear()
                                                   item.RaiseClick()
                                                   Return If(Ui.Messages.FirstOrDefault, main.PanelMain.Controls(0).GetType.Name)
                                               End Function
                                   ' Under the Demo plan camera and gate are refused while the
                                   ' indicator page opens.
                                   PrjVariant.SoftPlan = "Demo"
                                   opened.Add(click(main.BI_Camera))
                                   opened.Add(click(main.BI_GateControl))
                                   opened.Add(click(main.BI_Indicator))
                                   ' Under Geplan the camera, gate and ButtonItem1 items open
                                   ' UCCamera, UCGateControl and UCCameraSeting in turn.
                                   PrjVariant.SoftPlan = "Geplan"
                                   opened.Add(click(main.BI_Camera))
                                   opened.Add(click(main.BI_GateControl))
                                   opened.Add(click(main.ButtonItem1))
                                   ' Without the edit-settings right the gate and indicator items
                                   ' show UCAccessDenied instead of a message.
                                   PrjVariant.UserEditSeting = False
                                   opened.Add(click(main.BI_GateControl))
                                   opened.Add(click(main.BI_Indicator))
                               Finally
                                   ' The right is restored before the form closes so later tests
                                   ' start with it granted.
                                   PrjVariant.UserEditSeting = True
                                   main.Close()
                               End Try
                           End Sub)
                   Try
                       Program.Start(Sub(login)
                                         login.TXBPassword.Text = "1"
                                         login.BTXLogin.PerformClick()
                                     End Sub)
                   Finally
                       PrjVariant.SoftPlan = plan
                   End Try
                   Dim refused = "ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد"
                   ' Expected results in click order: two plan refusals and the indicator for
                   ' Demo, three pages for Geplan, then two access-denied pages.
                   Assert.Equal({refused, refused, "UCIndicator", "UCCamera", "UCGateControl", "UCCameraSeting", "UCAccessDenied", "UCAccessDenied"}, opened)
               End Sub)
    End Sub
End Class
