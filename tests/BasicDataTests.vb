Imports Telerik.WinControls.UI

''' <summary>
''' The basic-data pages (wares, sellers, buyers, drivers, truck types, origins/destinations, persons)
''' driven through their buttons, boxes and grid filter against the real database, behind the licence.
''' </summary>
Public Class BasicDataTests
    ''' <summary>
    ''' The only message DemoModeRefusesToSaveWithTheLicenceMessage expects when a save is tried
    ''' with PrjVariant.Owzan set to False.
    ''' </summary>
    Private Const Licence As String = "تایید اعتبار قفل سخت افزاری انجام نشده است"

    ''' <summary>Runs a test body behind the licence with the basic-data rights, and puts them back.</summary>
    Private Shared Sub Behind(body As Action)
        ' The body runs inside Ui.Run after Program.Connect. The four PrjVariant values it
        ' overrides are saved first and put back in Finally, so a failing assertion cannot leave
        ' Owzan, SoftPlan or the edit and delete rights changed for the next test.
        Ui.Run(Sub()
                   Program.Connect()
                   Dim owzan = PrjVariant.Owzan, plan = PrjVariant.SoftPlan
                   Dim edit = PrjVariant.UserEditBasicData, delete = PrjVariant.UserDeleteBasicData
                   PrjVariant.Owzan = True
                   PrjVariant.SoftPlan = "Geplan"
                   PrjVariant.UserEditBasicData = True
                   PrjVariant.UserDeleteBasicData = True
                   ' EnterBasicDataFromReceiptFormSign is not saved but forced to False on both
                   ' sides: FromReceiptPage sets it to True, and a later test that opens a page
                   ' directly needs it False.
                   PrjVariant.EnterBasicDataFromReceiptFormSign = False
                   Try
                       body()
                   Finally
                       PrjVariant.Owzan = owzan
                       PrjVariant.SoftPlan = plan
                       PrjVariant.UserEditBasicData = edit
                       PrjVariant.UserDeleteBasicData = delete
                       PrjVariant.EnterBasicDataFromReceiptFormSign = False
                       ' Closes each visible form that holds a UserControl, so pages shown by one
                       ' test do not stay open into the next. ToList copies the forms first,
                       ' because closing a form removes it from Application.OpenForms while that
                       ' collection would still be enumerated.
                       For Each f In Application.OpenForms.Cast(Of Form).Where(Function(w) w.Visible AndAlso w.Controls.OfType(Of UserControl).Any).ToList
                           f.Close()
                       Next
                   End Try
               End Sub)
    End Sub

    Private Shared Function Unique(prefix As String) As String
        ' The prefix, a dash and the first 10 hex digits of a new GUID: "Ware-" plus 10
        ' characters, 15 in all. The tests run against the real database, so a fresh name keeps
        ' Single and Assert.Single from matching rows left by earlier runs.
        Return prefix & "-" & Guid.NewGuid.ToString("N").Substring(0, 10)
    End Function

    ''' <summary>Types into the grid's filter box over a column, as a user searches; the first row left is selected.</summary>
    Private Shared Function Search(grid As RadGridView, column As String, text As String) As List(Of GridViewRowInfo)
        ' Relies on how the RadGridView here is built: its one Panel holds a TextBox per column,
        ' each tagged with its DataGridViewColumn. Setting Text raises TextChanged, which adds,
        ' updates or, for "", removes a Contains filter on that column and refilters, leaving the
        ' first remaining row selected. First throws if the column has no box.
        Dim box = grid.Controls.OfType(Of Panel).Single.Controls.OfType(Of TextBox).First(Function(b) CType(b.Tag, DataGridViewColumn).Name = column)
        box.Text = text
        Ui.Pump(50)
        ' ChildRows holds only the rows the filter leaves. The filter is a case-insensitive
        ' Contains, so a unique name matches its own row and also any row whose name merely
        ' contains it.
        Return grid.ChildRows
    End Function

    ''' <summary>Double-clicks the grid (its selected row), the way a user picks a row.</summary>
    Private Shared Sub DoubleClick(grid As RadGridView)
        Dim inner = grid.Controls.OfType(Of DataGridView).Single
        ' OnDoubleClick is protected on Control, so it is reached by reflection on the inner
        ' DataGridView. The grid forwards that event to its own OnDoubleClick, just as a real
        ' double-click would.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(inner, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub WareIsSavedEditedAndDeletedThroughThePage()
        Behind(Sub()
                   Dim name = Unique("Ware")
                   Dim page = Ui.Show(New UCWare)
                   page.BTXNew.PerformClick()
                   page.TXBName.Text = name
                   page.TXBPrice.Text = "1200"
                   page.CBXUnit.Text = "تن"
                   page.TXBRemark.Text = "r"
                   page.BTXSave.PerformClick()
                   ' Assert.Equal against the array checks the whole sequence in Ui.Messages, so
                   ' any extra message also fails the test.
                   Assert.Equal({"اطلاعات بدرستی ثبت شد"}, Ui.Messages)
                   Dim saved = Db().Tbl_Ware.Single(Function(w) w.WareName = name)
                   Assert.Equal(1200L, CLng(saved.WarePrice))
                   ' The new row's ID is expected in PrjVariant.BasicDataSelectedValue right after
                   ' the save.
                   Assert.Equal(CLng(saved.ID), PrjVariant.BasicDataSelectedValue)

                   ' The search leaves the saved row selected, and the Edit below loads that row
                   ' into the boxes.
                   Dim rows = Search(page.RGVWare, "WareName", name)
                   Assert.Single(rows)
                   ' Cleared so that the next assertion sees only the messages from the edit's
                   ' save.
                   Ui.Messages.Clear()
                   page.BTXEdit.PerformClick()
                   Assert.Equal(name, page.TXBName.Text)
                   Assert.Equal("1200", page.TXBPrice.Text)
                   Assert.Equal("تن", page.CBXUnit.Text)
                   page.TXBName.Text = name & "x"
                   page.BTXSave.PerformClick()
                   Assert.Equal({"اطلاعات بدرستی ثبت شد"}, Ui.Messages)
                   Assert.Equal(name & "x", Db().Tbl_Ware.Single(Function(w) w.ID = saved.ID).WareName)

                   rows = Search(page.RGVWare, "WareName", name & "x")
                   Assert.Single(rows)
                   Ui.Messages.Clear()
                   page.BTXDelete.PerformClick()
                   ' Delete gives two messages in this order: the confirmation first, then the one
                   ' that follows removal of the row.
                   Assert.Equal({"آیا مطمئن به حذف این گزینه از لیست هستید", "کالای مورد نظر حذف گردید"}, Ui.Messages)
                   Assert.False(Db().Tbl_Ware.Any(Function(w) w.ID = saved.ID))
                   ' With a Contains filter, the old name would still match the renamed row ending
                   ' in "x", so an empty result shows that the row is gone.
                   Assert.Empty(Search(page.RGVWare, "WareName", name))
               End Sub)
    End Sub
    ' ---- helpers for the pages of the shared pattern, found by their controls' names ----

    Private Shared Function NewPage(page As String) As UserControl
        ' Any name not listed here, a misspelt one included, gives a UCPerson page.
        Select Case page
            Case "UCWare" : Return New UCWare
            Case "UCSeller" : Return New UCSeller
            Case "UCBuyer" : Return New UCBuyer
            Case "UCDriver" : Return New UCDriver
            Case "UCTruckType" : Return New UCTruckType
            Case "UCOriginDestination" : Return New UCOriginDestination
            Case Else : Return New UCPerson
        End Select
    End Function

    Private Shared Function Find(Of T As Control)(page As Control, name As String) As T
        ' Controls.Find with True also searches nested containers. First throws when no control
        ' has the name, so a renamed control fails the test at once.
        Return CType(page.Controls.Find(name, True).First, T)
    End Function

    Private Shared Sub Press(page As Control, button As String)
        Find(Of Button)(page, button).PerformClick()
    End Sub

    Private Shared Function Grid(page As Control) As RadGridView
        ' Each page's grid is looked up under the name RGVWare, whatever the page.
        Return Find(Of RadGridView)(page, "RGVWare")
    End Function

    Private Shared Function NameColumn(page As String) As String
        Select Case page
            Case "UCWare" : Return "WareName"
            Case "UCTruckType" : Return "TruckName"
            Case "UCOriginDestination" : Return "OriginDestinationName"
            ' Seller, buyer, driver and person pages all fall to PersonName, since their rows come
            ' from Tbl_Person.
            Case Else : Return "PersonName"
        End Select
    End Function

    ''' <summary>New, the name (and a unit for a ware), Save.</summary>
    Private Shared Sub SaveNew(page As Control, name As String)
        Press(page, "BTXNew")
        Find(Of TextBox)(page, "TXBName").Text = name
        ' Only the ware page gets a unit in its combo box; every other page is saved with the name
        ' alone.
        If TypeOf page Is UCWare Then Find(Of ComboBox)(page, "CBXUnit").Text = "عدد"
        Press(page, "BTXSave")
    End Sub

    ''' <summary>The ID of the row of that name in the page's table, or 0.</summary>
    Private Shared Function IdOf(page As String, name As String) As Long
        Dim c = Db()
        Select Case page
            ' FirstOrDefault on the selected IDs gives 0 when no row has the name. The demo-mode
            ' test relies on this to show that nothing was saved.
            Case "UCWare" : Return c.Tbl_Ware.Where(Function(x) x.WareName = name).Select(Function(x) x.ID).FirstOrDefault
            Case "UCTruckType" : Return c.Tbl_TruckType.Where(Function(x) x.TruckName = name).Select(Function(x) x.ID).FirstOrDefault
            Case "UCOriginDestination" : Return c.Tbl_OriginDestination.Where(Function(x) x.OriginDestinationName = name).Select(Function(x) x.ID).FirstOrDefault
            ' Seller, buyer, driver and person names are all looked up in Tbl_Person whatever
            ' their type code; the unique names keep this to one row.
            Case Else : Return c.Tbl_Person.Where(Function(x) x.PersonName = name).Select(Function(x) x.ID).FirstOrDefault
        End Select
    End Function

    Private Shared Sub UseInFastReceipt(Optional ware As Integer = 0, Optional seller As Integer = 0, Optional buyer As Integer = 0, Optional driver As Integer = 0,
                                        Optional truck As Integer = 0, Optional origin As Integer = 0, Optional destination As Integer = 0)
        ' Inserts a fast receipt under a fresh unique value, passing the given IDs and 0 for the
        ' rest, so the row under test becomes referenced by a fast receipt. RetID receives the
        ' output parameter and is never read.
        Db().Insert_Update_Tbl_FastReceipt(0, Unique("F"), "", ware, seller, buyer, driver, truck, origin, destination, 1000, "1403/01/01", "10:00", New System.Data.Entity.Core.Objects.ObjectParameter("RetID", 0))
    End Sub

    ''' <summary>
    ''' Each case pairs a page with the PersonTypeCode and PersonTypeName that its saves must carry.
    ''' </summary>
    <Theory>
    <InlineData("UCSeller", 1, "فروشنده")>
    <InlineData("UCBuyer", 2, "خریدار")>
    <InlineData("UCDriver", 3, "راننده")>
    <InlineData("UCPerson", 4, "اشخاص")>
    Public Sub PersonIsSavedWithItsPagesTypeAndListedOnlyThere(page As String, code As Integer, typeName As String)
        Behind(Sub()
                   Dim name = Unique("P")
                   Dim uc = Ui.Show(NewPage(page))
                   SaveNew(uc, name)
                   Assert.Equal({"اطلاعات بدرستی ثبت شد"}, Ui.Messages)
                   Dim saved = Db().Tbl_Person.Single(Function(p) p.PersonName = name)
                   Assert.Equal(code, CInt(saved.PersonTypeCode))
                   Assert.Equal(typeName, saved.PersonTypeName)
                   ' The grid count must equal the number of Tbl_Person rows with this page's
                   ' code, so the page lists its own type and no other.
                   Assert.Equal(Db().Tbl_Person.Count(Function(p) p.PersonTypeCode = code), Grid(uc).ChildRows.Count)
                   ' Cells("ID") reads the bound item's ID even when that column is not shown, and
                   ' it must be the saved row's ID.
                   Assert.Equal(saved.ID, CInt(Search(Grid(uc), "PersonName", name).Single.Cells("ID").Value))
                   ' The same name again is a duplicate on this page, but not on another type's page.
                   Ui.Messages.Clear()
                   ' Saving the same name again on the same page must give only the duplicate
                   ' message.
                   SaveNew(uc, name)
                   Assert.Equal({"نام وارد شده تکراری است"}, Ui.Messages)
                   ' A seller page is checked against the buyer page and every other page against
                   ' the seller page, so the other page always has a different type code.
                   Dim other = Ui.Show(NewPage(If(page = "UCSeller", "UCBuyer", "UCSeller")))
                   Assert.Empty(Search(Grid(other), "PersonName", name))
               End Sub)
    End Sub

    <Fact>
    Public Sub TruckTypeKeepsItsTariff()
        Behind(Sub()
                   Dim name = Unique("T")
                   Dim page = Ui.Show(New UCTruckType)
                   page.BTXNew.PerformClick()
                   ' A new truck type starts with a tariff of "0".
                   Assert.Equal("0", page.TXBTariff.Text)
                   page.TXBName.Text = name
                   page.TXBTariff.Text = "25000"
                   page.BTXSave.PerformClick()
                   Assert.Equal(25000L, CLng(Db().Tbl_TruckType.Single(Function(t) t.TruckName = name).TruckTariff))
                   ' The search selects the saved row, so Edit loads it and its tariff can be
                   ' checked.
                   Search(page.RGVWare, "TruckName", name)
                   page.BTXEdit.PerformClick()
                   Assert.Equal("25000", page.TXBTariff.Text)
                   page.TXBTariff.Text = "30000"
                   page.BTXSave.PerformClick()
                   Assert.Equal(30000L, CLng(Db().Tbl_TruckType.Single(Function(t) t.TruckName = name).TruckTariff))
                   ' The grid row itself must show the updated tariff, not only the database.
                   Assert.Equal("30000", Search(page.RGVWare, "TruckName", name).Single.Cells("TruckTariff").Value.ToString)
               End Sub)
    End Sub

    ''' <summary>
    ''' The use string decides, per page, whether the row is referenced by a receipt, a fast receipt
    ''' or both. The message is the one expected after the confirmation, or Nothing where the
    ''' confirmation is expected alone.
    ''' </summary>
    <Theory>
    <InlineData("UCWare", "receipt", "کالای مورد نظر در لیست قبوض ثبت شده است و امکان حذف وجود ندارد")>
    <InlineData("UCSeller", "fast", "فروشنده مورد نظر در لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")>
    <InlineData("UCBuyer", "both", "خریدار مورد نظر در لیست قبوض و همچنین لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")>
    <InlineData("UCDriver", "receipt", "راننده مورد نظر در لیست قبوض ثبت شده است و امکان حذف وجود ندارد")>
    <InlineData("UCTruckType", "fast", "خودروی مورد نظر در لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")>
    <InlineData("UCOriginDestination", "destination-receipt", "گزینه مورد نظر در لیست قبوض ثبت شده است و امکان حذف وجود ندارد")>
    <InlineData("UCOriginDestination", "origin-fast", "گزینه مورد نظر در لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")>
    <InlineData("UCPerson", "receipt", Nothing)>
    Public Sub RowInUseIsNotDeleted(page As String, use As String, message As String)
        Behind(Sub()
                   Dim name = Unique("U")
                   Dim uc = Ui.Show(NewPage(page))
                   SaveNew(uc, name)
                   ' IdOf returns a Long; CInt narrows it for UseInFastReceipt's Integer
                   ' parameters and for the comparison at the end.
                   Dim id = CInt(IdOf(page, name))
                   Select Case page
                       Case "UCWare" : AddReceipt(ware:=id)
                       Case "UCSeller" : UseInFastReceipt(seller:=id)
                       ' The buyer row is referenced both ways, matching the "both" case.
                       Case "UCBuyer" : AddReceipt(buyer:=id) : UseInFastReceipt(buyer:=id)
                       Case "UCDriver" : AddReceipt(driver:=id)
                       Case "UCTruckType" : UseInFastReceipt(truck:=id)
                       ' On the person page a receipt uses the row as its seller, yet this case
                       ' expects no message after the confirmation.
                       Case "UCPerson" : AddReceipt(seller:=id)
                       Case Else
                           ' An origin-destination row is used as the origin of a fast receipt or
                           ' as the destination of a receipt, as the use string chooses.
                           If use = "origin-fast" Then UseInFastReceipt(origin:=id) Else AddReceipt(destination:=id)
                   End Select
                   ' The search leaves the row selected, so Delete targets it.
                   Search(Grid(uc), NameColumn(page), name)
                   Ui.Messages.Clear()
                   Press(uc, "BTXDelete")
                   Dim expected As New List(Of String) From {"آیا مطمئن به حذف این گزینه از لیست هستید"}
                   If message IsNot Nothing Then expected.Add(message)
                   Assert.Equal(expected, Ui.Messages)
                   ' The same ID is still found under the name and the row is still listed, which
                   ' shows the delete did not happen.
                   Assert.Equal(id, IdOf(page, name))
                   Assert.Single(Search(Grid(uc), NameColumn(page), name))
               End Sub)
    End Sub

    <Theory>
    <InlineData("UCWare", "ورود نام کالا اجباری است")>
    <InlineData("UCSeller", "ورود نام فروشنده اجباری است")>
    <InlineData("UCBuyer", "ورود نام خریدار اجباری است")>
    <InlineData("UCDriver", "ورود نام راننده اجباری است")>
    <InlineData("UCTruckType", "ورود نوع خودرو اجباری است")>
    <InlineData("UCOriginDestination", "ورود نام مبدا/مقصد اجباری است")>
    <InlineData("UCPerson", "ورود نام شخص اجباری است")>
    Public Sub EmptyNameIsRefused(page As String, message As String)
        Behind(Sub()
                   Dim uc = Ui.Show(NewPage(page))
                   ' Counted before the save, so the last assertion can show that no row was added
                   ' to the grid.
                   Dim rows = Grid(uc).ChildRows.Count
                   ' The name is only spaces. No message is expected, only an error on TXBName in
                   ' the page's ErrorProvider.
                   SaveNew(uc, "   ")
                   Assert.Empty(Ui.Messages)
                   ' ErrorMessage is a non-public instance property, so it is read by reflection.
                   Dim errors = CType(uc.GetType.GetProperty("ErrorMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(uc), ErrorProvider)
                   Assert.Equal(message, errors.GetError(Find(Of TextBox)(uc, "TXBName")))
                   ' The Save button must stay enabled after the refusal.
                   Assert.True(Find(Of Button)(uc, "BTXSave").Enabled)
                   Assert.Equal(rows, Grid(uc).ChildRows.Count)
               End Sub)
    End Sub

    <Theory>
    <InlineData("UCWare")>
    <InlineData("UCSeller")>
    <InlineData("UCBuyer")>
    <InlineData("UCDriver")>
    <InlineData("UCTruckType")>
    <InlineData("UCOriginDestination")>
    <InlineData("UCPerson")>
    Public Sub DemoModeRefusesToSaveWithTheLicenceMessage(page As String)
        Behind(Sub()
                   ' Set inside Behind, whose Finally puts the saved Owzan back.
                   PrjVariant.Owzan = False
                   Dim name = Unique("D")
                   Dim uc = Ui.Show(NewPage(page))
                   SaveNew(uc, name)
                   Assert.Equal({Licence}, Ui.Messages)
                   ' IdOf gives 0 when no row has the name, so 0 here means nothing was saved.
                   Assert.Equal(0L, IdOf(page, name))
               End Sub)
    End Sub

    ''' <summary>
    ''' The origin-destination and person pages are not among these cases.
    ''' </summary>
    <Theory>
    <InlineData("UCWare")>
    <InlineData("UCSeller")>
    <InlineData("UCBuyer")>
    <InlineData("UCDriver")>
    <InlineData("UCTruckType")>
    Public Sub EditAndDeleteDoNothingWhenTheSearchLeavesNoRow(page As String)
        Behind(Sub()
                   Dim uc = Ui.Show(NewPage(page))
                   ' A unique name matches no row, so the filter leaves no row and nothing
                   ' selected. Edit and Delete must then show no message at all.
                   Assert.Empty(Search(Grid(uc), NameColumn(page), Unique("none")))
                   Press(uc, "BTXEdit")
                   Press(uc, "BTXDelete")
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    ''' <summary>Opens the page in auxiliaryForm as the receipt page does and runs a step on it; returns when the window closes.</summary>
    Private Shared Sub FromReceiptPage(page As String, act As Action(Of UserControl))
        PrjVariant.USerControlName = page
        PrjVariant.EnterBasicDataFromReceiptFormSign = True
        Dim aux = BelneNix.My.MyProject.Forms.auxiliaryForm
        Ui.When(Function() aux.Visible AndAlso aux.PanelMain.Controls.Count > 0, Sub() act(CType(aux.PanelMain.Controls(0), UserControl)))
        ' ShowDialog is modal and returns only when auxiliaryForm closes. The step passed in must
        ' therefore lead to the window closing, through a save, a double-click or Exit, or the
        ' test does not return.
        aux.ShowDialog()
    End Sub

    <Theory>
    <InlineData("UCWare")>
    <InlineData("UCSeller")>
    <InlineData("UCBuyer")>
    <InlineData("UCDriver")>
    <InlineData("UCTruckType")>
    <InlineData("UCOriginDestination")>
    Public Sub SavedOrChosenRowIsHandedBackToTheReceiptPage(page As String)
        Behind(Sub()
                   Dim name = Unique("H")
                   ' Set to True first, so reading False after the window closes shows that the
                   ' save cleared it.
                   PrjVariant.UCCancel = True
                   FromReceiptPage(page, Sub(uc)
                                             Assert.Equal(page, uc.GetType.Name)
                                             SaveNew(uc, name)
                                         End Sub)
                   Assert.False(PrjVariant.UCCancel)
                   Assert.Equal(IdOf(page, name), PrjVariant.BasicDataSelectedValue)
                   ' Guards against both sides of the previous assertion being 0, which would pass
                   ' without any ID being handed back.
                   Assert.NotEqual(0L, PrjVariant.BasicDataSelectedValue)

                   ' Reset to 0, with UCCancel set back to True, so the next assertions show the
                   ' double-click set both values rather than leaving them from the save.
                   PrjVariant.BasicDataSelectedValue = 0
                   PrjVariant.UCCancel = True
                   FromReceiptPage(page, Sub(uc)
                                             Search(Grid(uc), NameColumn(page), name)
                                             DoubleClick(Grid(uc))
                                         End Sub)
                   Assert.False(PrjVariant.UCCancel)
                   Assert.Equal(IdOf(page, name), PrjVariant.BasicDataSelectedValue)

                   ' UCCancel is False here after the double-click round, so reading True
                   ' afterwards shows that Exit set it.
                   FromReceiptPage(page, Sub(uc) Press(uc, "BTXExit"))
                   Assert.True(PrjVariant.UCCancel)
               End Sub)
    End Sub
    <Fact>
    Public Sub EachPageOpenedFromTheRibbonListsSearchesAndSelectsRows()
        ' Runs without Behind: it logs in through Program.Start and opens the pages from the main
        ' window's ribbon, so it restores only SoftPlan itself.
        Ui.Run(Sub()
                   Program.Connect()
                   Dim names As New Dictionary(Of String, String)
                   Dim out As New System.Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
                   Dim c = Db()
                   ' One row per page is inserted directly through the stored procedures. Each
                   ' grid then has at least that row, and each search has a unique name to find.
                   names("UCWare") = Unique("RW") : c.Insert_Update_Tbl_Ware(0, names("UCWare"), 0, "عدد", "", out)
                   names("UCTruckType") = Unique("RT") : c.Insert_Update_Tbl_TruckType(0, names("UCTruckType"), 0, out)
                   names("UCOriginDestination") = Unique("RO") : c.Insert_Update_Tbl_OriginDestination(0, names("UCOriginDestination"), out)
                   For Each p In {"UCSeller", "UCBuyer", "UCDriver", "UCPerson"}
                       ' The codes follow the array order: UCSeller 1, UCBuyer 2, UCDriver 3,
                       ' UCPerson 4. These are the same codes the person theory expects the pages
                       ' to save.
                       Dim code = Array.IndexOf({"UCSeller", "UCBuyer", "UCDriver", "UCPerson"}, p) + 1
                       names(p) = Unique("RP") : c.Insert_Update_Tbl_Person(0, names(p), "", "", "", False, code, "", out)
                   Next
                   Dim plan = PrjVariant.SoftPlan
                   Dim seen = 0
                   Ui.When(Function() Ui.OpenForm(Of MainForm)() IsNot Nothing,
                           Sub()
                               Dim main = Ui.OpenForm(Of MainForm)()
                               Try
                                   PrjVariant.SoftPlan = "Geplan"
                                   ' The main window's background timer first puts its picture in the panel.
                                   Assert.True(Ui.WaitFor(Function() main.PanelMain.Controls.OfType(Of UCPictureBoxMain).Any))
                                   ' Seven ribbon items, one per page. Each click is expected to
                                   ' put its page at PanelMain.Controls(0).
                                   For Each item In {main.ButtonItem16, main.ButtonItem15, main.ButtonItem14, main.ButtonItem19, main.ButtonItem12, main.ButtonItem11, main.ButtonItem4}
                                       item.RaiseClick()
                                       Ui.Pump(100)
                                       Dim uc = CType(main.PanelMain.Controls(0), UserControl)
                                       ' TypeOf is also true for a type derived from UCBuyer, so
                                       ' such a page is keyed as UCBuyer in names and in
                                       ' NameColumn.
                                       Dim page = If(TypeOf uc Is UCBuyer, "UCBuyer", uc.GetType.Name)
                                       Dim all = Grid(uc).ChildRows.Count
                                       Assert.True(all > 0, page)
                                       Dim rows = Search(Grid(uc), NameColumn(page), names(page))
                                       Assert.Equal(IdOf(page, names(page)), CLng(rows.Single.Cells("ID").Value))
                                       ' After the search, exactly the inserted row must be the
                                       ' selected one.
                                       Assert.Equal(names(page), Grid(uc).SelectedRows.Single.Cells(NameColumn(page)).Value)
                                       Press(uc, "BTXEdit")
                                       Assert.Equal(names(page), Find(Of TextBox)(uc, "TXBName").Text)
                                       Press(uc, "BTXCancel")
                                       ' Empty text removes the column's filter, so the grid lists
                                       ' all its rows again.
                                       Search(Grid(uc), NameColumn(page), "")
                                       Assert.Equal(all, Grid(uc).ChildRows.Count)
                                       ' seen counts the pages that passed every check. A failed
                                       ' assertion stops the loop, so Assert.Equal(7, seen) after
                                       ' Program.Start returns shows all seven pages were walked.
                                       seen += 1
                                   Next
                               Finally
                                   PrjVariant.SoftPlan = plan
                                   ' The main window is closed in Finally, even when a check
                                   ' fails.
                                   main.Close()
                               End Try
                           End Sub)
                   Program.Start(Sub(login)
                                     login.TXBPassword.Text = "1"
                                     login.BTXLogin.PerformClick()
                                 End Sub)
                   Assert.Equal(7, seen)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub
End Class
