Imports System.Data.Entity.Core.Objects
Imports Telerik.WinControls.UI

''' <summary>
''' The receipt page (UCReceiptOperation) behind the licence: weighing in and out with the indicator's
''' weight, the money fields, its refusals, delete, fast receipts, the receipt search, the unique-code
''' search, the first-weighing list and the add-basic-data buttons.
''' </summary>
Public Class ReceiptTests
    ''' <summary>
    ''' One generator shared by the class, so successive plates come from one sequence rather than
    ''' from new instances seeded from the clock.
    ''' </summary>
    Private Shared ReadOnly Rnd As New Random()

    ''' <summary>Parts of a plate no receipt or fast receipt uses: right pair, three digits, letter, left pair, LPNumber.</summary>
    Friend Shared Function NewPlate() As String()
        ' One context serves the whole search. The loop redraws until neither Tbl_ReceiptData nor
        ' Tbl_FastReceipt holds the plate, and it returns only then.
        Dim db = Program.Db()
        Do
            ' The ranges 10..99 and 100..999 fix two and three digits; the letter is always ب.
            Dim p = {Rnd.Next(10, 100).ToString, Rnd.Next(100, 1000).ToString, "ب", Rnd.Next(10, 100).ToString}
            ' Same layout as the stored LPNumber: right pair, three digits, letter, left pair, for
            ' example "37-418- ب -52".
            Dim lp = p(0) & "-" & p(1) & "- " & p(2) & " -" & p(3)
            If Not db.Tbl_ReceiptData.Any(Function(x) x.LPNumber = lp) AndAlso Not db.Tbl_FastReceipt.Any(Function(x) x.LPNumber = lp) Then
                Return {p(0), p(1), p(2), p(3), lp}
            End If
        Loop
    End Function

    ''' <summary>Runs a test on the page, shown as MainForm shows it, behind the licence; puts the licence back after.</summary>
    Private Shared Sub OnPage(body As Action(Of UCReceiptOperation))
        Ui.Run(Sub()
                   ' Connect runs the start-up only while no entity connection string is set yet.
                   Program.Connect()
                   PrjVariant.Owzan = True
                   PrjVariant.SoftPlan = "Geplan"
                   ' The page works as user 1 with this name. Manual weight entry is off, plate
                   ' and general-data editing are on, delete is off until a test grants it, and
                   ' SMS sending is off.
                   PrjVariant.CurUserID = 1
                   PrjVariant.CurUserName = "مدیر سیستم"
                   PrjVariant.UserEnterManualWeight = False
                   PrjVariant.UserEditLPNumber = True
                   PrjVariant.UserEditRecordGeneralData = True
                   PrjVariant.UserDeletRecord = False
                   PrjVariant.SmsendEn = False
                   ' Ui.Show puts the page in a form of its own, so the Finally below can close it
                   ' through FindForm.
                   Dim page = Ui.Show(New UCReceiptOperation)
                   Try
                       body(page)
                   Finally
                       ' Runs even when an assert in body fails, so the form is closed and the
                       ' licence flags are cleared for the next test.
                       page.FindForm.Close()
                       PrjVariant.Owzan = False
                       PrjVariant.SoftPlan = Nothing
                   End Try
               End Sub)
    End Sub

    ''' <summary>Types a plate into the four boxes and waits for the page to find or start its receipt.</summary>
    Friend Shared Sub EnterPlate(page As UCReceiptOperation, plate As String())
        ' The right pair is typed last. The lookup counts as finished once BTXSave becomes
        ' enabled; the wait gives up after 10 and fails the test.
        page.TXBLpNumber2left.Text = plate(3)
        page.CBXLpLetter.Text = plate(2)
        page.TXBLpNumber3.Text = plate(1)
        page.TXBLpnumber2Right.Text = plate(0)
        Assert.True(Ui.WaitFor(Function() page.BTXSave.Enabled, 10), "the plate was not looked up")
    End Sub

    ''' <summary>A first weighing of a new plate, saved without printing.</summary>
    Private Shared Sub FirstWeighing(page As UCReceiptOperation, plate As String(), weight As Single)
        EnterPlate(page, plate)
        PrjVariant.Weight = weight
        page.BTXReadFirstWeight.PerformClick()
        ' No declines the print question after saving. Yes is restored afterwards, so a later
        ' question in the test, such as the delete confirmation, is answered Yes.
        Ui.Answer = DialogResult.No
        page.BTXSave.PerformClick()
        Ui.Answer = DialogResult.Yes
    End Sub

    ''' <summary>Finds the plate's open receipt again and reads the second weight.</summary>
    Private Shared Sub SecondWeighing(page As UCReceiptOperation, plate As String(), weight As Single)
        EnterPlate(page, plate)
        PrjVariant.Weight = weight
        ' Reads the second weight but leaves saving to the caller, which may set more fields
        ' first.
        page.BTXReadSecondWeight.PerformClick()
    End Sub

    Private Shared Function Receipts(lp As String) As List(Of Tbl_ReceiptData)
        ' A fresh context on each call, so every read sees what the page saved since.
        Return Db().Tbl_ReceiptData.Where(Function(x) x.LPNumber = lp).ToList
    End Function

    <Fact>
    Public Sub FirstWeighingOfANewPlateSavesAnOpenReceiptWithTheIndicatorsWeight()
        OnPage(Sub(page)
                   Dim plate = NewPlate()
                   EnterPlate(page, plate)
                   ' A new plate has nothing to delete. The page proposes today's Shamsi date and
                   ' a non-empty receipt number.
                   Assert.False(page.BTXDelete.Enabled)
                   Assert.Equal(New TarikhShamsi().TarikhRuz, page.MTXBDate.Text)
                   Assert.NotEqual("", page.TXBReceiptNumber.Text)
                   PrjVariant.Weight = 12340
                   page.BTXReadFirstWeight.PerformClick()
                   Assert.Equal("12340", page.TXBFirstWeight.Text)
                   Assert.Equal(New TarikhShamsi().TarikhRuz, page.TXBFirstDate.Text)
                   ' The net weight stays 0 while only the first weight has been read.
                   Assert.Equal("0", page.TXBNetWeight.Text)
                   Ui.Answer = DialogResult.No
                   page.BTXSave.PerformClick()
                   ' One message box both confirms the save and asks about printing; No was
                   ' answered.
                   Assert.Equal({"اطلاعات بدرستی ثبت شد آیا مایل به چاپ قبض هستید"}, Ui.Messages)
                   Dim saved = Receipts(plate(4)).Single
                   Assert.Equal(12340L, saved.FirstWeight)
                   Assert.Equal(0L, saved.SecondWeight)
                   ' Saved with one weight, the receipt is open with status code 0. RBTImport was
                   ' never checked, so OperateTypeCode is False.
                   Assert.Equal(0, saved.ReceiptStatusCode)
                   Assert.Equal("ناقص", saved.ReceiptStatusName)
                   Assert.Equal(page.TXBReceiptNumber.Text, saved.ReceiptNumber)
                   Assert.False(saved.OperateTypeCode)
                   Assert.Equal("صادره", saved.OperateTypeName)
                   ' After the save, BTXSave stays disabled until the next lookup.
                   Assert.False(page.BTXSave.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub SecondWeighingFindsTheOpenReceiptComputesTheNetWeightClosesAndPrintsIt()
        OnPage(Sub(page)
                   Dim plate = NewPlate()
                   FirstWeighing(page, plate, 12340)
                   ' The ID is kept to match it against the print's selection formula later.
                   Dim id = Receipts(plate(4)).Single.ID
                   EnterPlate(page, plate)
                   ' The lookup found the open receipt: delete is enabled and the first weight is
                   ' shown again.
                   Assert.True(page.BTXDelete.Enabled)
                   Assert.Equal("12340", page.TXBFirstWeight.Text)
                   PrjVariant.Weight = 4560
                   page.BTXReadSecondWeight.PerformClick()
                   ' Net weight = first − second = 12340 − 4560 = 7780.
                   Assert.Equal("7780", page.TXBNetWeight.Text)
                   page.TXBSecondTariff.Text = "250"
                   Assert.Equal("250", page.TXBFTotalTariff.Text)
                   ' Checking import makes the saved OperateTypeCode True.
                   page.RBTImport.Checked = True
                   Dim report As String = Nothing
                   Dim waiting As Boolean
                   ' Ui.Answer is Yes here, so saving prints. When the report form opens, the
                   ' handler notes whether WaitingForm is open at that moment, copies the report
                   ' source, then closes the report.
                   Ui.When(Function() Ui.OpenForm(Of ReportForm)() IsNot Nothing,
                           Sub()
                               waiting = Ui.OpenForm(Of WaitingForm)() IsNot Nothing
                               report = Ui.OpenForm(Of ReportForm)().CrystalReportViewer1.ReportSource.ToString
                               Ui.OpenForm(Of ReportForm)().Close()
                           End Sub)
                   WithReportFile(Sub() page.BTXSave.PerformClick())
                   Assert.Contains("{Vw_ReceiptData.ID}=" & id, report)
                   Assert.True(waiting, "WaitingForm was not shown while printing")
                   ' Once the save returns, WaitingForm has been closed too.
                   Assert.Null(Ui.OpenForm(Of WaitingForm)())
                   Dim saved = Receipts(plate(4)).Single
                   Assert.Equal(4560L, saved.SecondWeight)
                   Assert.Equal(7780L, saved.NetWeight)
                   ' No drop percentage was typed, so FinalWeight equals the net weight.
                   Assert.Equal(7780L, saved.FinalWeight)
                   Assert.Equal(250L, saved.TotalTariff)
                   ' With both weights read, the status becomes 1.
                   Assert.Equal(1, saved.ReceiptStatusCode)
                   Assert.Equal("کامل شده", saved.ReceiptStatusName)
                   Assert.True(saved.OperateTypeCode)
                   Assert.Equal("وارده", saved.OperateTypeName)
                   ' The closed receipt is not found again: the plate starts a new one.
                   EnterPlate(page, plate)
                   Assert.False(page.BTXDelete.Enabled)
                   Assert.Equal("0", page.TXBFirstWeight.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongEntriesAndNoLicenceAreRefusedWithTheirMessages()
        OnPage(Sub(page)
                   Dim plate = NewPlate()
                   EnterPlate(page, plate)
                   ' No first weight read.
                   page.BTXSave.PerformClick()
                   ' The refusal goes to the ErrorProvider on the first-weight box; no message box
                   ' is shown and no row is written.
                   Assert.Equal("وزن توزین اول باید بزرگتر از صفر باشد", page.ErrorMessage.GetError(page.TXBFirstWeight))
                   Assert.Empty(Ui.Messages)
                   Assert.Empty(Receipts(plate(4)))
                   ' No licence.
                   PrjVariant.Weight = 9000
                   page.BTXReadFirstWeight.PerformClick()
                   ' The licence is removed only after a weight has been read, so the licence is
                   ' the only check that fails.
                   PrjVariant.Owzan = False
                   page.BTXSave.PerformClick()
                   ' The licence refusal is a message box, and again no receipt is written.
                   Assert.Equal({"تایید اعتبار قفل سخت افزاری انجام نشده است"}, Ui.Messages)
                   Assert.Empty(Receipts(plate(4)))
                   PrjVariant.Owzan = True
                   Ui.Messages.Clear()
                   Ui.Answer = DialogResult.No
                   ' With the licence back and printing declined, this save stores the plate's
                   ' open receipt.
                   page.BTXSave.PerformClick()
                   ' The open receipt loaded again, with its plate emptied.
                   EnterPlate(page, plate)
                   ' Emptying the three-digit box leaves an incomplete plate. The refusal is
                   ' reported on the right-pair box.
                   page.TXBLpNumber3.Text = ""
                   Ui.Messages.Clear()
                   page.BTXSave.PerformClick()
                   Assert.Equal("ورود پلاک خودرو به صورت کامل اجباری است", page.ErrorMessage.GetError(page.TXBLpnumber2Right))
                   Assert.Empty(Ui.Messages)
                   ' The refused save left the stored LPNumber as it was.
                   Assert.Equal(plate(4), Receipts(plate(4)).Single.LPNumber)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteNeedsUserDeletRecord()
        OnPage(Sub(page)
                   Dim plate = NewPlate()
                   FirstWeighing(page, plate, 8000)
                   ' Looking the plate up again loads the saved open receipt, so delete acts on
                   ' it.
                   EnterPlate(page, plate)
                   Ui.Messages.Clear()
                   page.BTXDelete.PerformClick()
                   ' Without UserDeletRecord, only the refusal is shown and the row stays.
                   Assert.Equal({"شما دسترسی لازم جهت حذف را ندارید . لطفا با مدیر سیستم تماس بگیرید"}, Ui.Messages)
                   Assert.Single(Receipts(plate(4)))
                   PrjVariant.UserDeletRecord = True
                   Ui.Messages.Clear()
                   page.BTXDelete.PerformClick()
                   ' With the right, a confirmation question (answered Yes by default) comes
                   ' first, then the done message.
                   Assert.Equal({"آیا مطمئن به حذف این قبض هستید", "قبض مورد نظر حذف گردید"}, Ui.Messages)
                   Assert.Empty(Receipts(plate(4)))
                   ' With the receipt gone, nothing remains loaded to save.
                   Assert.False(page.BTXSave.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub FastReceiptFillsTheNewReceipt()
        OnPage(Sub(page)
                   Dim plate = NewPlate()
                   Dim db = Program.Db()
                   ' One ObjectParameter is reused: each procedure writes its new ID into it, so
                   ' every ID is read right after its own call.
                   Dim ret As New ObjectParameter("RetID", 0)
                   ' A ware priced 700 and a truck type carrying 150. The truck type's 150 later
                   ' shows as the receipt's tariff.
                   db.Insert_Update_Tbl_Ware(0, "کالا " & plate(4), 700, "", "", ret)
                   Dim ware = CInt(ret.Value)
                   db.Insert_Update_Tbl_TruckType(0, "خودرو " & plate(4), 150, ret)
                   Dim truck = CInt(ret.Value)
                   ' The first person of each type code, and the first place used as both origin
                   ' and destination.
                   Dim person = Function(t As Integer) db.Tbl_Person.First(Function(x) x.PersonTypeCode = t).ID
                   Dim place = db.Tbl_OriginDestination.First.ID
                   Dim addFast = Sub() db.Insert_Update_Tbl_FastReceipt(0, plate(4), "", ware, person(1), person(2), person(3), truck, place, place, 15500, "1403/01/02", "10:11:12", ret)
                   addFast()
                   EnterPlate(page, plate)
                   ' The lookup found a fast receipt for the plate, so its button is enabled.
                   Assert.True(page.BTXFastReceipt.Enabled)
                   ' Deleted at another station after the lookup: the button then fills nothing.
                   db.Delete_Tbl_FastReceipt(CInt(ret.Value), ret)
                   page.BTXFastReceipt.PerformClick()
                   ' The fast receipt is gone, so the button fills nothing and the first weight
                   ' stays 0.
                   Assert.Equal("0", page.TXBFirstWeight.Text)
                   ' Added again with a new ID; this time the button finds it.
                   addFast()
                   page.BTXFastReceipt.PerformClick()
                   Assert.Equal(ware, page.CBXWare.SelectedValue)
                   Assert.Equal(truck, page.CBXTruckType.SelectedValue)
                   Assert.Equal("700", page.TXBWarePrice.Text)
                   Assert.Equal("15500", page.TXBFirstWeight.Text)
                   ' The truck type's 150 becomes the total tariff and is saved as
                   ' FirstWeightTariff.
                   Assert.Equal("150", page.TXBFTotalTariff.Text)
                   Ui.Answer = DialogResult.No
                   page.BTXSave.PerformClick()
                   Dim saved = Receipts(plate(4)).Single
                   Assert.Equal(15500L, saved.FirstWeight)
                   Assert.Equal(ware, saved.IDWare)
                   Assert.Equal(150L, saved.FirstWeightTariff)
               End Sub)
    End Sub

    <Fact>
    Public Sub FastReceiptPageOpenedAfterTheReceiptPageTakesThePlateLetterAndSevenListsThatTheReceiptPageFillsBack()
        Ui.Run(Sub()
                   ' Connect first, so NewPlate's context has a connection string before the login
                   ' starts.
                   Program.Connect()
                   Dim plate = NewPlate()
                   Dim lp = plate(4)
                   Dim ids As Integer?() = Nothing
                   LoginAs("مدیر سیستم", "1",
                           Sub(main)
                               Try
                                   Assert.True(Ui.WaitFor(Function() main.PanelMain.Controls.OfType(Of UCPictureBoxMain).Any))
                                   ' Set after the login, whose start-up reads the lock.
                                   PrjVariant.Owzan = True
                                   PrjVariant.SoftPlan = "Geplan"
                                   ' The receipt page is opened first, then the fast-receipt page
                                   ' from ButtonItem10.
                                   main.BI_Receipt.RaiseClick()
                                   main.ButtonItem10.RaiseClick()
                                   Ui.Pump(100)
                                   Dim fast = CType(main.PanelMain.Controls(0), UCFastReceipt)
                                   ' As with the mouse: into the list, then one of its items.
                                   Dim pick = Sub(box As ComboBox, index As Integer)
                                                  ' Focus, then a pump so the box's focus handling
                                                  ' runs before the index changes.
                                                  box.Focus()
                                                  Ui.Pump(50)
                                                  box.SelectedIndex = index
                                              End Sub
                                   fast.BTXNew.PerformClick()
                                   fast.TXBLpNumber2left.Text = plate(3)
                                   Dim letter = fast.CBXLpLetter
                                   ' A hit test at the letter box's centre returns the box itself,
                                   ' so no other control covers it there.
                                   Assert.Same(letter, fast.TableLayoutPanel1.GetChildAtPoint(New Point(letter.Left + letter.Width \ 2, letter.Top + letter.Height \ 2)))
                                   ' The letter is chosen by its index in the list, as a mouse
                                   ' pick would choose it.
                                   pick(letter, letter.Items.IndexOf(plate(2)))
                                   fast.TXBLpNumber3.Text = plate(1)
                                   fast.TXBLpnumber2Right.Text = plate(0)
                                   Dim lists = {fast.CBXWare, fast.CBXSeller, fast.CBXBuyer, fast.CBXDriver, fast.CBXTruckType, fast.CBXOrigin, fast.CBXDestination}
                                   For Each box In lists
                                       Assert.NotEmpty(box.Items)
                                       ' The last item of each list, so the checked values differ
                                       ' from a list left at its first item.
                                       pick(box, box.Items.Count - 1)
                                   Next
                                   ' Nullable, so the values compare directly with the saved IDs
                                   ' and the receipt page's values.
                                   ids = lists.Select(Function(b) CType(b.SelectedValue, Integer?)).ToArray
                                   PrjVariant.Weight = 18200
                                   fast.BTXReadWeight.PerformClick()
                                   fast.BTXSave.PerformClick()
                                   Assert.Equal({"اطلاعات بدرستی ثبت شد"}, Ui.Messages)
                                   Dim saved = Db().Tbl_FastReceipt.Single(Function(x) x.LPNumber = lp)
                                   ' The fast receipt stored exactly the seven IDs that were
                                   ' picked.
                                   Assert.Equal(ids, {saved.IDWare, saved.IDSeller, saved.IDBuyer, saved.IDDriver, saved.IDTruckType, saved.IDOrigin, saved.IDDestination})
                                   main.BI_Receipt.RaiseClick()
                                   Dim page = CType(main.PanelMain.Controls(0), UCReceiptOperation)
                                   EnterPlate(page, plate)
                                   page.BTXFastReceipt.PerformClick()
                                   ' Back on the receipt page, the fast-receipt button puts the
                                   ' same seven IDs into its lists.
                                   Assert.Equal(ids, {page.CBXWare, page.CBXSeller, page.CBXBuyer, page.CBXDriver, page.CBXTruckType, page.CBXOrigin, page.CBXDestination}.Select(Function(b) CType(b.SelectedValue, Integer?)))
                               Finally
                                   ' The licence is cleared even when an assert fails inside the
                                   ' main window.
                                   PrjVariant.Owzan = False
                                   PrjVariant.SoftPlan = Nothing
                               End Try
                           End Sub)
                   ' A non-null result shows the main-window callback got as far as reading the
                   ' lists.
                   Assert.NotNull(ids)
               End Sub)
    End Sub

    <Fact>
    Public Sub AddWareHandsTheSavedWareBackToTheList()
        OnPage(Sub(page)
                   Dim plate = NewPlate()
                   EnterPlate(page, plate)
                   Dim name = "کالای تازه " & plate(4)
                   ' The auxiliary form opened by BTXAddWare holds a UCWare. The handler saves a
                   ' new ware priced 900 there.
                   Ui.When(Function() Ui.OpenForm(Of auxiliaryForm)() IsNot Nothing,
                           Sub()
                               Dim ware = Ui.OpenForm(Of auxiliaryForm)().PanelMain.Controls.OfType(Of UCWare).Single
                               ware.BTXNew.PerformClick()
                               ware.TXBName.Text = name
                               ware.TXBPrice.Text = "900"
                               ware.BTXSave.PerformClick()
                           End Sub)
                   page.BTXAddWare.PerformClick()
                   ' The sign is set once the ware is added from the receipt page.
                   Assert.True(PrjVariant.EnterBasicDataFromReceiptFormSign)
                   Dim id = Db().Tbl_Ware.Single(Function(x) x.WareName = name).ID
                   ' The new ware is selected in the list, its ID is copied into TXBIDWare and its
                   ' price into TXBWarePrice.
                   Assert.Equal(id, page.CBXWare.SelectedValue)
                   Assert.Equal(name, page.CBXWare.Text)
                   Assert.Equal(id.ToString, page.TXBIDWare.Text)
                   Assert.Equal("900", page.TXBWarePrice.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchLoadsTheChosenReceipt()
        OnPage(Sub(page)
                   Dim plate = NewPlate()
                   FirstWeighing(page, plate, 6400)
                   ' In the search window the grid is filtered to the plate, and BTXSave takes the
                   ' selected receipt back to the page.
                   Ui.When(Function() Ui.OpenForm(Of auxiliaryForm)() IsNot Nothing,
                           Sub()
                               Dim search = Ui.OpenForm(Of auxiliaryForm)().PanelMain.Controls.OfType(Of UCSearch).Single
                               search.RGVReceipt.FilterDescriptors.Add(New FilterDescriptor("LPNumber", FilterOperator.Contains, plate(4)))
                               search.BTXSave.PerformClick()
                           End Sub)
                   page.BTXSearch.PerformClick()
                   ' The chosen receipt is loaded: delete is enabled and its weight, plate and
                   ' number are shown.
                   Assert.True(page.BTXDelete.Enabled)
                   Assert.Equal("6400", page.TXBFirstWeight.Text)
                   Assert.Equal(plate(1), page.TXBLpNumber3.Text)
                   Assert.Equal(Receipts(plate(4)).Single.ReceiptNumber, page.TXBReceiptNumber.Text)
               End Sub)
    End Sub

    ''' <summary>Clicks a list as the mouse does (the page reloads all lists then) and picks its last item.</summary>
    Private Shared Function Pick(list As ComboBox) As Object
        ' OnClick is protected on Control, so it is called through reflection to raise Click as a
        ' mouse click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
        list.SelectedIndex = list.Items.Count - 1
        ' Closes the drop-down in case the click left it open.
        list.DroppedDown = False
        Return list.SelectedValue
    End Function

    <Fact>
    Public Sub ListsKeepTheirChoiceAcrossReloadsAndAnAddedSellerIsChosen()
        OnPage(Sub(page)
                   Dim plate = NewPlate()
                   EnterPlate(page, plate)
                   PrjVariant.Weight = 7000
                   page.BTXReadFirstWeight.PerformClick()
                   Dim lists = {page.CBXWare, page.CBXSeller, page.CBXBuyer, page.CBXDriver, page.CBXTruckType, page.CBXOrigin, page.CBXDestination}
                   ' Each Pick reloads all seven lists, so the check shows that earlier choices
                   ' survive later reloads.
                   Dim chosen = lists.Select(Function(list) Pick(list)).ToList
                   Assert.Equal(chosen, lists.Select(Function(list) list.SelectedValue))
                   Dim name = "فروشنده " & plate(4)
                   Ui.When(Function() Ui.OpenForm(Of auxiliaryForm)() IsNot Nothing,
                           Sub()
                               Dim seller = Ui.OpenForm(Of auxiliaryForm)().PanelMain.Controls.OfType(Of UCSeller).Single
                               seller.BTXNew.PerformClick()
                               seller.TXBName.Text = name
                               seller.BTXSave.PerformClick()
                           End Sub)
                   ' A seller is added through the auxiliary form's UCSeller while the seven lists
                   ' hold their choices.
                   page.BTXAddSeller.PerformClick()
                   ' Only the seller's expected value changes: index 1 becomes the new person's
                   ' ID.
                   chosen(1) = Db().Tbl_Person.Single(Function(x) x.PersonName = name).ID
                   Assert.Equal(chosen, lists.Select(Function(list) list.SelectedValue))
                   Ui.Answer = DialogResult.No
                   page.BTXSave.PerformClick()
                   Dim saved = Receipts(plate(4)).Single
                   ' Cast(Of Object) gives the saved IDs the same element type as chosen, a
                   ' List(Of Object), for Assert.Equal.
                   Assert.Equal(chosen, {saved.IDWare, saved.IDPersonSeller, saved.IDPersonBuyer, saved.IDPersonDriver, saved.IDTruckType, saved.IDOrigin, saved.IDDestination}.Cast(Of Object))
               End Sub)
    End Sub

    <Fact>
    Public Sub ReportPageEditLoadsTheChosenCompletedReceiptForCorrection()
        OnPage(Sub(page)
                   Dim plate = NewPlate()
                   FirstWeighing(page, plate, 9100)
                   SecondWeighing(page, plate, 3100)
                   ' Net weight 9100 − 3100 = 6000. Ui.Answer stays No, so the later save from the
                   ' edit page does not print either.
                   Ui.Answer = DialogResult.No
                   page.BTXSave.PerformClick()
                   Dim id = Receipts(plate(4)).Single.ID
                   ' The report page is shown in a form of its own, whose controls are searched
                   ' after the edit click.
                   Dim list = Ui.Show(New UCReceipList)
                   Dim window = list.FindForm
                   list.RadGridView2.FilterDescriptors.Add(New FilterDescriptor("LPNumber", FilterOperator.Contains, plate(4)))
                   ' ButtonX4 replaces the report page in that form with a UCReceiptOperation that
                   ' holds the filtered receipt.
                   list.ButtonX4.PerformClick()
                   Dim edit = window.Controls.OfType(Of UCReceiptOperation).Single
                   Assert.Equal(plate(1), edit.TXBLpNumber3.Text)
                   Assert.Equal("6000", edit.TXBNetWeight.Text)
                   edit.TXBRemark.Text = "اصلاح"
                   edit.BTXSave.PerformClick()
                   window.Close()
                   Dim saved = Receipts(plate(4)).Single
                   ' The same ID shows the correction updated the completed receipt and added no
                   ' new one.
                   Assert.Equal(id, saved.ID)
                   Assert.Equal("اصلاح", saved.ReceiptRemark)
               End Sub)
    End Sub

    <Fact>
    Public Sub CompletedReceiptSavesItsMoneyFieldsFromThePriceAndPercentages()
        OnPage(Sub(page)
                   Dim plate = NewPlate()
                   FirstWeighing(page, plate, 12340)
                   SecondWeighing(page, plate, 4560)
                   page.TXBWarePrice.Text = "700"
                   page.TXBTax.Text = "9"
                   page.TXBDiscount.Text = "5"
                   page.TXBWeightDrop.Text = "2"
                   Ui.Answer = DialogResult.No
                   page.BTXSave.PerformClick()
                   ' Net 7780 kg: the 2 % drop (155.6 kg) is kept as 156 kg; tax and discount are taken on the net
                   ' weight before the drop, the net price on the weight after it.
                   Dim saved = Receipts(plate(4)).Single
                   Assert.Equal(156L, saved.WeightDrop)
                   Assert.Equal(7624L, saved.FinalWeight)
                   ' Net price is final weight × price: 7624 × 700 = 5,336,800.
                   Assert.Equal(5336800L, saved.NetPrice)
                   ' Both are taken on 7780 × 700 = 5,446,000: tax at 9 % is 490,140 and discount
                   ' at 5 % is 272,300.
                   Assert.Equal(490140L, saved.Tax)
                   Assert.Equal(272300L, saved.Discount)
                   ' Final price = net price − discount + tax = 5,554,640.
                   Assert.Equal(5336800L - 272300L + 490140L, saved.FinalPrice)
                   ' The price and the three percentages are stored as typed.
                   Assert.Equal({700L, 9, 5, 2}, {saved.WarePrice, saved.TaxPercent, saved.DiscountPercent, saved.WeightDropPercent})
               End Sub)
    End Sub

    <Fact>
    Public Sub UniqueCodeFindsTheOpenReceiptWithoutItsPlate()
        OnPage(Sub(page)
                   Dim plate = NewPlate()
                   ' Twelve hex characters from a new Guid give a code no other receipt holds.
                   Dim code = Guid.NewGuid.ToString("N").Substring(0, 12)
                   EnterPlate(page, plate)
                   page.TXBUniqeCode.Text = code
                   PrjVariant.Weight = 11000
                   page.BTXReadFirstWeight.PerformClick()
                   Ui.Answer = DialogResult.No
                   page.BTXSave.PerformClick()
                   ' Back at the look-up, with the plate boxes empty: the code alone loads the receipt and its plate.
                   page.TXBUniqeCode.Text = code
                   page.BTXUniqeSearch.PerformClick()
                   Assert.True(page.BTXDelete.Enabled)
                   Assert.Equal({plate(0), plate(1), plate(2), plate(3)}, {page.TXBLpnumber2Right.Text, page.TXBLpNumber3.Text, page.CBXLpLetter.Text, page.TXBLpNumber2left.Text})
                   Assert.Equal("11000", page.TXBFirstWeight.Text)
                   PrjVariant.Weight = 3000
                   ' 11000 − 3000 = 8000 net. Ui.Answer is still No, so this save does not print.
                   page.BTXReadSecondWeight.PerformClick()
                   page.BTXSave.PerformClick()
                   Dim saved = Receipts(plate(4)).Single
                   Assert.Equal(code, saved.UniqeCode)
                   Assert.Equal(8000L, saved.NetWeight)
                   Assert.Equal(1, saved.ReceiptStatusCode)
               End Sub)
    End Sub

    <Fact>
    Public Sub TwoOpenReceiptsOfAPlateAreListedAndThePickedOneIsLoaded()
        OnPage(Sub(page)
                   Dim plate = NewPlate()
                   ' AddReceipt's default status 1 makes this a completed receipt of the same
                   ' plate, which the first-weighing list must leave out.
                   AddReceipt(plate(4))
                   FirstWeighing(page, plate, 5000)
                   ' The plate's open receipt is found; New starts a second one for the same plate.
                   EnterPlate(page, plate)
                   ' BTXNewReceipt starts a second open receipt of the same plate. It is saved at
                   ' 6000, and Ui.Answer stays No for every later save.
                   page.BTXNewReceipt.PerformClick()
                   PrjVariant.Weight = 6000
                   page.BTXReadFirstWeight.PerformClick()
                   Ui.Answer = DialogResult.No
                   page.BTXSave.PerformClick()
                   Dim listed = 0
                   ' The handler is registered before EnterPlate, because with two open receipts
                   ' the lookup opens UCFirstWeightingList in the auxiliary form.
                   Dim fromList = Sub(choose As Action(Of UCFirstWeightingList))
                                      Ui.When(Function() Ui.OpenForm(Of auxiliaryForm)() IsNot Nothing,
                                              Sub()
                                                  Dim list = Ui.OpenForm(Of auxiliaryForm)().PanelMain.Controls.OfType(Of UCFirstWeightingList).Single
                                                  listed = list.RGVReceipt.ChildRows.Count
                                                  choose(list)
                                              End Sub)
                                      EnterPlate(page, plate)
                                  End Sub
                   ' Only the two open receipts are listed; leaving the list starts a new receipt.
                   fromList(Sub(list) list.BTXExit.PerformClick())
                   ' Two rows: the two open receipts, without the completed one.
                   Assert.Equal(2, listed)
                   Assert.False(page.BTXDelete.Enabled)
                   Assert.Equal("0", page.TXBFirstWeight.Text)
                   ' Cancel clears the new receipt, so the plate can be looked up again.
                   page.BTXCancel.PerformClick()
                   ' The list is newest first: the second row is the older receipt, loaded and completed.
                   fromList(Sub(list)
                                ' Position 1 selects the second row.
                                list.BSReceipt.Position = 1
                                list.BTXSave.PerformClick()
                            End Sub)
                   Assert.True(page.BTXDelete.Enabled)
                   Assert.Equal("5000", page.TXBFirstWeight.Text)
                   PrjVariant.Weight = 1000
                   page.BTXReadSecondWeight.PerformClick()
                   page.BTXSave.PerformClick()
                   ' Sorted by ID: the receipt added as completed (1), the 5000 one now completed
                   ' (1), and the 6000 one still open (0).
                   Assert.Equal({1, 1, 0}, Receipts(plate(4)).OrderBy(Function(r) r.ID).Select(Function(r) r.ReceiptStatusCode))
               End Sub)
    End Sub

    <Fact>
    Public Sub DuplicateReceiptNumberIsRefusedAndTheNextNumberIsProposed()
        OnPage(Sub(page)
                   Dim taken = NewPlate()
                   FirstWeighing(page, taken, 7000)
                   ' The number already used by the first plate's receipt.
                   Dim number = Receipts(taken(4)).Single.ReceiptNumber
                   Dim plate = NewPlate()
                   EnterPlate(page, plate)
                   ' The page's proposed number is overwritten with the taken one.
                   page.TXBReceiptNumber.Text = number
                   PrjVariant.Weight = 7100
                   page.BTXReadFirstWeight.PerformClick()
                   ' The next-number button stays hidden until a duplicate has been refused.
                   Assert.False(page.BTXNewReceiptNumber.Visible)
                   Ui.Messages.Clear()
                   page.BTXSave.PerformClick()
                   ' The refusal goes to the number box's ErrorProvider; no message box appears
                   ' and nothing is saved.
                   Assert.Equal("شماره قبض وارد شده تکراری است", page.ErrorMessage.GetError(page.TXBReceiptNumber))
                   Assert.Empty(Ui.Messages)
                   Assert.Empty(Receipts(plate(4)))
                   Assert.True(page.BTXNewReceiptNumber.Visible)
                   page.BTXNewReceiptNumber.PerformClick()
                   ' The proposed number is the taken one plus one, for example "1057" gives
                   ' "1058".
                   Assert.Equal(CStr(CLng(number) + 1), page.TXBReceiptNumber.Text)
                   Ui.Answer = DialogResult.No
                   page.BTXSave.PerformClick()
                   ' The receipt is saved under the proposed number.
                   Assert.Equal(CStr(CLng(number) + 1), Receipts(plate(4)).Single.ReceiptNumber)
               End Sub)
    End Sub
End Class
