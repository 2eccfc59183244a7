''' <summary>
''' The fast-receipt, report, financial and ware-evaluation-group pages and the About page, behind
''' the licence (Owzan and the Geplan plan set here, as only tests may).
''' </summary>
Public Class PagesTests
    Implements IDisposable

    Private Shared ReadOnly Rnd As New Random()

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this runs before each one: the start-up runs
    ''' on the UI thread through Ui.Run, and Connect returns at once when the connection string is
    ''' already set. The licence flags are then set so the pages open behind the licence.
    ''' </summary>
    Public Sub New()
        Ui.Run(Sub() Program.Connect())
        PrjVariant.Owzan = True
        PrjVariant.SoftPlan = "Geplan"
    End Sub

    ''' <summary>
    ''' Runs after each test and puts back the licence flags and every user right the tests here may
    ''' set, so a later test does not start with them.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        PrjVariant.Owzan = False
        PrjVariant.SoftPlan = Nothing
        PrjVariant.UserEditBasicData = False
        PrjVariant.UserDeleteBasicData = False
        PrjVariant.UserDeletRecord = False
        PrjVariant.UserEditFinancial = False
    End Sub

    ''' <summary>Two random digits, for plates and codes no other test uses.</summary>
    Private Shared Function Digits(n As Integer) As String
        ' Random.Next excludes its upper bound, so the result always has exactly n digits: for n =
        ' 3 it lies in 100..999, and for n = 2 in 10..99.
        Return Rnd.Next(CInt(10 ^ (n - 1)), CInt(10 ^ n)).ToString()
    End Function

    ''' <summary>
    ''' Builds an LPNumber as the pages store it: right pair, dash, three digits, dash, the letter
    ''' between spaces, dash, left pair, for example "37-418- ب -52".
    ''' </summary>
    Private Shared Function Plate() As String
        Return Digits(2) & "-" & Digits(3) & "- ب -" & Digits(2)
    End Function

    <Fact>
    Public Sub FastReceiptIsSavedWithTheIndicatorWeightAndADuplicatePlateIsRefused()
        Ui.Run(Sub()
                   Dim page = Ui.Show(New UCFastReceipt)
                   Dim right = Digits(2), three = Digits(3), left = Digits(2)
                   ' The whole entry is one lambda so the same plate can be entered a second time.
                   ' The saved FirstWeight shows that the read button takes its value from
                   ' PrjVariant.Weight.
                   Dim typePlate = Sub()
                                       page.BTXNew.PerformClick()
                                       page.TXBLpNumber2left.Text = left
                                       page.CBXLpLetter.Text = "ب"
                                       page.TXBLpNumber3.Text = three
                                       page.TXBLpnumber2Right.Text = right
                                       PrjVariant.Weight = 23450
                                       page.BTXReadWeight.PerformClick()
                                       page.BTXSave.PerformClick()
                                   End Sub
                   typePlate()
                   ' The left box is typed first, but the stored LPNumber begins with the right
                   ' pair.
                   Dim lp = right & "-" & three & "- ب -" & left
                   ' Ui.Messages holds the message boxes shown; a successful save leaves exactly
                   ' this one.
                   Assert.Equal({"اطلاعات بدرستی ثبت شد"}, Ui.Messages)
                   Dim saved = Db().Tbl_FastReceipt.Single(Function(x) x.LPNumber = lp)
                   Assert.Equal(23450L, saved.FirstWeight)
                   ' The first date is stored as a ten-character string.
                   Assert.Equal(10, saved.FirstDate.Length)
                   ' After saving, the grid's selected row is the new fast receipt.
                   Assert.Equal(lp, page.RGVWare.SelectedRows(0).Cells("LPNumber").Value.ToString)

                   ' The same plate a second time is refused through the ErrorProvider on the
                   ' right-pair box, not through a message box.
                   typePlate()
                   Assert.Equal("پلاک وارد شده تکراری است", page.ErrorMessage.GetError(page.TXBLpnumber2Right))
                   ' The refused entry added no row: the plate still has one fast receipt.
                   Assert.Equal(1, Db().Tbl_FastReceipt.Count(Function(x) x.LPNumber = lp))
                   page.FindForm().Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub FinancialTotalsAddUpImportsAndExportsInTheDateRange()
        Ui.Run(Sub()
                   ' A year of its own, so no other test's receipts fall in the range.
                   Dim year = "13" & Digits(2) & "/02/"
                   ' Worked totals for the range 10..12: imports are 1000 + 2000 = 3000 in weight
                   ' and 5000 + 7000 = 12000 in price. The export adds 500 and 1500. The tariffs
                   ' are 100 + 200 + 50 = 350. The day-13 receipt lies past MTBEnd and counts in
                   ' none of them.
                   AddReceipt(Plate(), year & "10", True, 1000, 5000, 100)
                   AddReceipt(Plate(), year & "11", True, 2000, 7000, 200)
                   AddReceipt(Plate(), year & "12", False, 500, 1500, 50)
                   AddReceipt(Plate(), year & "13", True, 9999, 9999, 999)
                   ' The financial right is granted before the page is created and shown.
                   PrjVariant.UserEditFinancial = True
                   Dim page = Ui.Show(New UCFinancial)
                   page.MTBStart.Text = year & "10"
                   page.MTBEnd.Text = year & "12"
                   ' Lets the page react to the two typed dates before the grid and the labels are
                   ' read.
                   Ui.Pump()
                   Assert.Equal(3, page.RGVWare.ChildRows.Count)
                   Assert.Equal("3,000", page.LBLImpFinalWeight.Text)
                   Assert.Equal("500", page.LBLExpFinalWeight.Text)
                   ' Each balance is imports minus exports: 3000 − 500 = 2500 and 12000 − 1500 =
                   ' 10500, shown with thousands separators.
                   Assert.Equal("2,500", page.LBLFinalWeightBalance.Text)
                   Assert.Equal("12,000", page.LBLImpFinalPrice.Text)
                   Assert.Equal("1,500", page.LBLExpFinalPrice.Text)
                   Assert.Equal("10,500", page.LBLFinalPriceBalance.Text)
                   Assert.Equal("350", page.LBLTotalTariff.Text)

                   ' The totals follow the grid's filter; a half-typed date keeps the last list.
                   page.RGVWare.FilterDescriptors.Add(New Telerik.WinControls.UI.FilterDescriptor("ReceiptDate", Telerik.WinControls.UI.FilterOperator.Contains, year & "12"))
                   ' The filter leaves only the day-12 export, so imports total 0 and the weight
                   ' balance becomes 0 − 500 = −500.
                   Assert.Equal("0", page.LBLImpFinalWeight.Text)
                   Assert.Equal("-500", page.LBLFinalWeightBalance.Text)
                   page.RGVWare.FilterDescriptors.Clear()
                   ' year.Substring(0, 5) is "13", two digits and a slash, an incomplete date, and
                   ' the three rows stay listed.
                   page.MTBEnd.Text = year.Substring(0, 5)
                   Assert.Equal(3, page.RGVWare.ChildRows.Count)

                   ' The host is taken before Exit, because Exit removes the page from its parent
                   ' and disposes it, as the next two asserts check.
                   Dim host = page.Parent
                   page.BTXExit.PerformClick()
                   Assert.Empty(host.Controls)
                   Assert.True(page.IsDisposed)
                   ' Closes the form that Ui.Show created around the page.
                   host.FindForm().Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ReportPageListsFiltersAndDeletesReceiptsOnlyWithTheRight()
        Ui.Run(Sub()
                   Dim lp = Plate()
                   ' A receipt on a fresh plate, with AddReceipt's "-" references. Its ID is what
                   ' the filter, the print and the delete are checked against.
                   Dim id = AddReceipt(lp, "1399/01/01", True, 100, 100, 10)
                   Dim page = Ui.Show(New UCReceipList)
                   Dim grid = page.RadGridView2
                   ' With no filter, the grid lists as many rows as Vw_ReceiptData holds.
                   Dim all = grid.ChildRows.Count
                   Assert.Equal(Db().Vw_ReceiptData.Count(), all)
                   Assert.Contains(grid.ChildRows, Function(r) r.Cells("ID").Value.ToString = id.ToString)

                   ' The random plate is matched by only the new receipt, which is then the
                   ' selected row.
                   grid.FilterDescriptors.Add(New Telerik.WinControls.UI.FilterDescriptor("LPNumber", Telerik.WinControls.UI.FilterOperator.Contains, lp))
                   Assert.Equal(1, grid.ChildRows.Count)
                   ' AddReceipt pointed every reference it was not given at the "-" rows, and
                   ' column1 of that row shows "-".
                   Assert.Equal("-", grid.SelectedRows(0).Cells("column1").Value.ToString)

                   Dim report As String = Nothing
                   ' The handler is registered before the click that opens the report. While the
                   ' report is open it copies ReportSource as text, then closes the report.
                   Ui.When(Function() Ui.OpenForm(Of ReportForm)() IsNot Nothing,
                           Sub()
                               report = Ui.OpenForm(Of ReportForm)().CrystalReportViewer1.ReportSource.ToString
                               Ui.OpenForm(Of ReportForm)().Close()
                           End Sub)
                   ' WithReportFile puts an empty .rpt file for the current receipt format in
                   ' place while the print button runs.
                   WithReportFile(Sub() page.ButtonX6.PerformClick())
                   ' The print is limited to this receipt by a selection formula on
                   ' Vw_ReceiptData.ID.
                   Assert.Contains("{Vw_ReceiptData.ID}=" & id, report)

                   ' Without UserDeletRecord, the delete button only shows the refusal, and the
                   ' row remains in Tbl_ReceiptData.
                   PrjVariant.UserDeletRecord = False
                   page.ButtonX1.PerformClick()
                   Assert.Equal({"شما دسترسی لازم جهت حذف را ندارید . لطفا با مدیر سیستم تماس بگیرید"}, Ui.Messages)
                   Assert.Equal(1, Db().Tbl_ReceiptData.Count(Function(x) x.ID = id))

                   PrjVariant.UserDeletRecord = True
                   ' With the right, the selected row is deleted. The grid then shows nothing,
                   ' because the plate filter is still applied.
                   page.ButtonX1.PerformClick()
                   Assert.Equal(0, Db().Tbl_ReceiptData.Count(Function(x) x.ID = id))
                   Assert.Equal(0, grid.ChildRows.Count)

                   ' ButtonX7 clears the filters and reloads the grid, which then holds one row
                   ' fewer than at the start.
                   page.ButtonX7.PerformClick()
                   Assert.Empty(grid.FilterDescriptors)
                   Assert.Equal(all - 1, grid.ChildRows.Count)
                   page.FindForm().Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub WareEvaluationGroupIsSavedListedAndNotRepeated()
        Ui.Run(Sub()
                   ' Six random digits give a group name that other tests and earlier runs are
                   ' unlikely to have used, since a repeated name is refused.
                   Dim name = "گروه " & Digits(6)
                   Dim page = Ui.Show(New UCWareEvaluationGroup)
                   page.BTXNew.PerformClick()
                   page.TXBGroup.Text = name
                   page.TXBPrice.Text = "4500"
                   page.BTXSave.PerformClick()
                   Assert.Equal({"اطلاعات بدرستی ثبت شد"}, Ui.Messages)
                   ' The price typed as text is stored as a Long in WareEvaluationPrice.
                   Assert.Equal(4500L, Db().Tbl_WareEvaluationGroups.Single(Function(x) x.WareEvaluationGroup = name).WareEvaluationPrice)
                   Assert.Equal(name, page.RGVWare.SelectedRows(0).Cells("WareEvaluationGroup").Value.ToString)

                   ' Edit needs the right and keeps the row; the same name again is refused.
                   PrjVariant.UserEditBasicData = True
                   page.BTXEdit.PerformClick()
                   page.TXBPrice.Text = "5000"
                   page.BTXSave.PerformClick()
                   ' Single shows the edit updated the existing row and added no second one.
                   Assert.Equal(5000L, Db().Tbl_WareEvaluationGroups.Single(Function(x) x.WareEvaluationGroup = name).WareEvaluationPrice)
                   ' Cleared so the next assert sees only the duplicate-name refusal.
                   Ui.Messages.Clear()
                   page.BTXNew.PerformClick()
                   page.TXBGroup.Text = name
                   page.BTXSave.PerformClick()
                   Assert.Equal({"گروه ارزیابی وارد شده تکراری است"}, Ui.Messages)
                   ' The refused save left the group with a single row.
                   Assert.Equal(1, Db().Tbl_WareEvaluationGroups.Count(Function(x) x.WareEvaluationGroup = name))
                   page.FindForm().Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PagesAndAboutOpenFromTheRibbonAndTheReportPageOpensTheReceiptPage()
        Ui.Run(Sub()
                   Dim opened As New List(Of Type)
                   ' Program.Start reaches the main window only through the login, so the main
                   ' window is driven from this callback, which ends by closing it.
                   Ui.When(Function() Ui.OpenForm(Of MainForm)() IsNot Nothing,
                           Sub()
                               Dim main = Ui.OpenForm(Of MainForm)()
                               ' The background picture comes first, once.
                               Assert.True(Ui.WaitFor(Function() main.PanelMain.Controls.OfType(Of UCPictureBoxMain).Any()))
                               Ui.Pump(600)
                               ' Set again after the start-up, which reads the lock while logging
                               ' in, so the ribbon pages open behind the licence.
                               PrjVariant.Owzan = True
                               PrjVariant.SoftPlan = "Geplan"
                               ' Each ribbon click puts its page first in PanelMain, and that type
                               ' is recorded. The five clicks give, in order, the first five types
                               ' expected at the end.
                               For Each item In {main.BI_Report, main.ButtonItem10, main.BI_Financial, main.ButtonItem9, main.ButtonItem7}
                                   item.RaiseClick()
                                   Ui.Pump(50)
                                   opened.Add(main.PanelMain.Controls(0).GetType)
                               Next
                               ' The About page, last, names the program and its version.
                               Assert.StartsWith("نرم افزار باسکول" & Environment.NewLine & "نسخه ", CType(main.PanelMain.Controls(0), UCAbout).LBLAbout.Text)
                               main.BI_Report.RaiseClick()
                               ' ButtonX5 on the report page replaces it in the same panel with
                               ' the receipt page, the sixth recorded type.
                               CType(main.PanelMain.Controls(0), UCReceipList).ButtonX5.PerformClick()
                               Ui.Pump(50)
                               opened.Add(main.PanelMain.Controls(0).GetType)
                               main.Close()
                           End Sub)
                   ' Only the password is typed; the login's user list is left as it opens.
                   Program.Start(Sub(login)
                                     login.TXBPassword.Text = "1"
                                     login.BTXLogin.PerformClick()
                                 End Sub)
                   ' Six pages in click order: the five ribbon items, then the receipt page opened
                   ' from the report page.
                   Assert.Equal({GetType(UCReceipList), GetType(UCFastReceipt), GetType(UCFinancial), GetType(UCWareEvaluationGroup), GetType(UCAbout), GetType(UCReceiptOperation)}, opened)
               End Sub)
    End Sub
End Class
