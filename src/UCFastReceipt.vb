' Records fast receipts: a vehicle plate built from four input parts, an optional unique code,
' lookup ids from seven combo boxes, and a first weight with its date and time. The grid lists
' rows from Vw_FastReceipt through BSFastReceipt. Saving and deleting go through the context
' methods Insert_Update_Tbl_FastReceipt and Delete_Tbl_FastReceipt, which share the Output
' parameter. CurID carries the record in hand from New, Edit or Delete into the save or delete
' call, with 0 meaning a new record. ActionObject switches the form between an editing state and a
' browsing state, and a save first has to pass Checkdata and then CheckRepeat. Focus and key
' handlers colour the active field and step focus through the plate parts.
Imports Telerik.WinControls.UI
Imports System.Data.Objects

Public Class UCFastReceipt
    ''' <summary>
    ''' Class-level context used by the save call and by ResetRecordID after a delete; the grid,
    ''' combo and repeat-check methods each open their own context instead.
    ''' </summary>
    Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
    Dim tarikh As New TarikhShamsi
    ''' <summary>
    ''' Record being edited or deleted: ActionObject("New") sets it to 0, and Edit or Delete set it
    ''' from the selected grid row. It goes to Insert_Update_Tbl_FastReceipt and keeps CheckRepeat
    ''' from counting the record itself. Only New resets it, so after a save it still holds the last
    ''' id.
    ''' </summary>
    Private CurID As Long = 0
    ''' <summary>
    ''' Output parameter named RetID, starting at 0, reused by every save and delete call; only the
    ''' delete path reads its value back.
    ''' </summary>
    Private Output As New ObjectParameter("RetID", 0)
    ''' <summary>
    ''' Total row count of the view from the latest LoadDatagrid; Edit and Delete exit when it is 0,
    ''' so SelectedRows(0) is never read on an empty grid.
    ''' </summary>
    Private RecordCount As Long
    Private Sub UCFastReceipt_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LoadDatagrid()
        BTXNew.Focus()
        EnglishtoFarsiLanguageSwitch()
        ExecuteUserAccess()
        LoadComboBox()
    End Sub
    Private Sub LoadDatagrid()
        ' A new context is opened on each call. Rows are sorted by ID descending, so the highest
        ' IDs come first, and RecordCount comes from a separate count query over the same view.
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim Lst As List(Of Vw_FastReceipt) = (From C In db.Vw_FastReceipt
            Order By C.ID Descending).ToList()
        RecordCount = (From C In db.Vw_FastReceipt).Count
        BSFastReceipt.DataSource = Lst
    End Sub
    Private Sub ExecuteUserAccess()
        ' Only users allowed manual weight get editable weight, date and time boxes; for everyone
        ' else those boxes stay as designed and are filled by BTXReadWeight.
        If PrjVariant.UserEnterManualWeight = True Then
            Me.TXBFirstWeight.ReadOnly = False
            Me.TXBFirstDate.ReadOnly = False
            Me.TXBFirstTime.ReadOnly = False
        End If
    End Sub
    Private Sub LoadComboBox()
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim Lst As List(Of Tbl_Ware)
        Dim Lst2 As List(Of Tbl_TruckType)
        Dim Lst3 As List(Of Tbl_OriginDestination)
        Dim Lst4 As List(Of Tbl_Person)
        CBXWare.DisplayMember = "WareName"
        CBXWare.ValueMember = "ID"
        Lst = db.Tbl_Ware.OrderBy(Function(y) y.WareName).ToList
        CBXWare.DataSource = Lst

        'Seller
        CBXSeller.DisplayMember = "PersonName"
        CBXSeller.ValueMember = "ID"
        ' Sellers, buyers and drivers all come from Tbl_Person and differ only in PersonTypeCode
        ' (1, 2 and 3, matching the labels above each block), sorted by name.
        Lst4 = db.Tbl_Person.Where(Function(x) x.PersonTypeCode = 1).OrderBy(Function(y) y.PersonName).ToList
        CBXSeller.DataSource = Lst4
        'Buyer
        CBXBuyer.DisplayMember = "PersonName"
        CBXBuyer.ValueMember = "ID"
        Lst4 = db.Tbl_Person.Where(Function(x) x.PersonTypeCode = 2).OrderBy(Function(y) y.PersonName).ToList
        CBXBuyer.DataSource = Lst4

        'Driver
        CBXDriver.DisplayMember = "PersonName"
        CBXDriver.ValueMember = "ID"
        Lst4 = db.Tbl_Person.Where(Function(x) x.PersonTypeCode = 3).OrderBy(Function(y) y.PersonName).ToList
        CBXDriver.DataSource = Lst4


        CBXTruckType.DisplayMember = "TruckName"
        CBXTruckType.ValueMember = "ID"
        Lst2 = db.Tbl_TruckType.OrderBy(Function(y) y.TruckName).ToList
        CBXTruckType.DataSource = Lst2

        CBXOrigin.DisplayMember = "OriginDestinationName"
        CBXOrigin.ValueMember = "ID"
        Lst3 = db.Tbl_OriginDestination.OrderBy(Function(y) y.OriginDestinationName).ToList
        CBXOrigin.DataSource = Lst3

        CBXDestination.DisplayMember = "OriginDestinationName"
        CBXDestination.ValueMember = "ID"
        ' Origin and destination each get their own list, so choosing one does
        ' not move the other.
        Lst3 = db.Tbl_OriginDestination.OrderBy(Function(y) y.OriginDestinationName).ToList
        CBXDestination.DataSource = Lst3
    End Sub
    Private Sub BTXNew_Click(sender As System.Object, e As System.EventArgs) Handles BTXNew.Click
        ActionObject("New")
    End Sub

    Private Sub BTXEdit_Click(sender As System.Object, e As System.EventArgs) Handles BTXEdit.Click
        Dim LpNumberString As String
        ' The permission check comes before the RecordCount check, so a user without edit rights
        ' sees the message even when the grid is empty.
        If PrjVariant.UserEditBasicData = False Then
            MessageBox.Show("شما دسترسی لازم جهت ویرایش را ندارید . لطفا با مدیر سیستم تماس بگیرید")
        Else
            If RecordCount = 0 Then Exit Sub
            ' Edit enables the fields without clearing them, and the selected row's values are
            ' copied in afterwards. These Text assignments also fire the plate TextChanged
            ' handlers below, which can move focus while the fields are being filled.
            ActionObject("Edit")
            CurID = Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString())
            LpNumberString = RGVWare.SelectedRows(0).Cells("LPNumber").Value.ToString().Trim()
            TXBUniqeCode.Text = RGVWare.SelectedRows(0).Cells("UniqueCode").Value.ToString()
            ' Each combo gets SelectedValue from the row's id column and then Text from the row's
            ' name column, so the name shown is the one stored on the row.
            CBXWare.SelectedValue = RGVWare.SelectedRows(0).Cells("IDWare").Value.ToString()
            CBXWare.Text = RGVWare.SelectedRows(0).Cells("WareName").Value.ToString()
            CBXSeller.SelectedValue = RGVWare.SelectedRows(0).Cells("IDSeller").Value.ToString()
            CBXSeller.Text = RGVWare.SelectedRows(0).Cells("SellerName").Value.ToString()
            CBXBuyer.SelectedValue = RGVWare.SelectedRows(0).Cells("IDBuyer").Value.ToString()
            CBXBuyer.Text = RGVWare.SelectedRows(0).Cells("BuyerName").Value.ToString()
            CBXDriver.SelectedValue = RGVWare.SelectedRows(0).Cells("IDDriver").Value.ToString()
            CBXDriver.Text = RGVWare.SelectedRows(0).Cells("DriverName").Value.ToString()
            CBXTruckType.SelectedValue = RGVWare.SelectedRows(0).Cells("IDTruckType").Value.ToString()
            CBXTruckType.Text = RGVWare.SelectedRows(0).Cells("TruckName").Value.ToString()
            CBXOrigin.SelectedValue = RGVWare.SelectedRows(0).Cells("IDOrigin").Value.ToString()
            CBXOrigin.Text = RGVWare.SelectedRows(0).Cells("OriginName").Value.ToString()
            CBXDestination.SelectedValue = RGVWare.SelectedRows(0).Cells("IDDestination").Value.ToString()
            CBXDestination.Text = RGVWare.SelectedRows(0).Cells("DestinationName").Value.ToString()
            TXBFirstWeight.Text = RGVWare.SelectedRows(0).Cells("FirstWeight").Value.ToString()
            TXBFirstDate.Text = RGVWare.SelectedRows(0).Cells("FirstDate").Value.ToString()
            TXBFirstTime.Text = RGVWare.SelectedRows(0).Cells("FirstTime").Value.ToString()
            ' A stored plate has 13 characters, as BTXSave builds it, for example "12-345- A -67":
            ' Substring(0,2)="12", (3,3)="345", (7,3)=" A " trimmed to "A", (11,2)="67". A plate
            ' of any other length clears all four parts.
            If LpNumberString.Trim.Length <> 13 Then
                Me.TXBLpnumber2Right.Text = ""
                Me.TXBLpNumber3.Text = ""
                Me.CBXLpLetter.SelectedIndex = (-1)
                Me.TXBLpNumber2left.Text = ""
            Else
                Me.TXBLpnumber2Right.Text = LpNumberString.Substring(0, 2)
                Me.TXBLpNumber3.Text = LpNumberString.Substring(3, 3)
                Me.CBXLpLetter.Text = LpNumberString.Substring(7, 3).Trim
                Me.TXBLpNumber2left.Text = LpNumberString.Substring(11, 2)
            End If
        End If
    End Sub
    Private Sub BTXDelete_Click(sender As System.Object, e As System.EventArgs) Handles BTXDelete.Click
        If PrjVariant.UserDeleteBasicData = False Then
            MessageBox.Show("شما دسترسی لازم جهت حذف را ندارید . لطفا با مدیر سیستم تماس بگیرید")
        Else
            If RecordCount = 0 Then
                Exit Sub
            End If
            If MessageBox.Show("آیا مطمئن به حذف این گزینه از لیست هستید", "توجه", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ' The selected row's id replaces CurID before deletion, so an edit left pending
                ' earlier does not decide which row is removed.
                CurID = Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString())
                Dim vdb As New BasculedbEntities(PrjVariant.EntityConnectionString)
                'Delete----------------------------
                Try
                    vdb.Delete_Tbl_FastReceipt(CInt(CurID), Output)
                    vdb.SaveChanges()
                    Dim ReturnResult = Output.Value
                    ' The grid is refreshed, the message shown and db.ResetRecordID called only
                    ' when RetID comes back as 0; any other value leaves the form silent.
                    If ReturnResult = 0 Then
                        LoadDatagrid()
                        MessageBox.Show("گزینه مورد نظر حذف گردید")
                        db.ResetRecordID()
                    End If
                Catch ex As Exception
                    MessageBox.Show("خطا در حذف رکورد انتخاب شده" & ex.ToString())
                End Try
            End If

        End If
    End Sub
    Private Sub BTXCancel_Click(sender As System.Object, e As System.EventArgs) Handles BTXCancel.Click
        ActionObject("Cancel")
    End Sub

    Private Sub BTXExit_Click(sender As System.Object, e As System.EventArgs) Handles BTXExit.Click
        ' Clearing the parent's controls removes this control from its container, and the
        ' background timer flag is set before the control disposes itself.
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub
    Private Sub BTXReadWeight_Click(sender As System.Object, e As System.EventArgs) Handles BTXReadWeight.Click
        'Read Current Weight from Static Weight
        TXBFirstWeight.Text = PrjVariant.Weight
        TXBFirstDate.Text = tarikh.TarikhRuz
        TXBFirstTime.Text = TimeString
    End Sub

    Private Sub BTXSave_Click(sender As System.Object, e As System.EventArgs) Handles BTXSave.Click
        ' Nothing is validated or written unless PrjVariant.Owzan is True.
        If PrjVariant.Owzan = False Then
            MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
            Exit Sub
        End If
        Dim LpNumberString As String = ""
        ' Pads the letter to three characters: one letter becomes " A ", two letters become " AB",
        ' and longer text is kept as typed, so a full plate joins to 13 characters.
        If CBXLpLetter.Text.Length = 1 Then
            LpNumberString = " " & CBXLpLetter.Text & " "
        ElseIf CBXLpLetter.Text.Length = 2 Then
            LpNumberString = " " & CBXLpLetter.Text
        Else
            LpNumberString = CBXLpLetter.Text
        End If
        LpNumberString = TXBLpnumber2Right.Text & "-" & TXBLpNumber3.Text & "-" & LpNumberString & "-" & TXBLpNumber2left.Text
        ' Any missing part changes the length, for example an empty letter gives "12-345--67" (10
        ' characters), and then the plate is replaced by the placeholder "------- - ---", which is
        ' itself 13 characters.
        If LpNumberString.Trim.Length <> 13 Then
            LpNumberString = "------- - ---"
        End If
        ' Checkdata rejects only a placeholder plate together with an empty unique code; either a
        ' full plate or a code on its own is enough.
        If Not Checkdata(LpNumberString, TXBUniqeCode.Text.Trim) Then
            Exit Sub
        End If
        'Repeatefy
        If CheckRepeat(LpNumberString, TXBUniqeCode.Text.Trim) Then
            Exit Sub
        End If
        ' CurID 0 goes to the save call for a new record and a grid id for an edit. CLng on weight
        ' text that is not numeric throws and lands in the Catch, so nothing is saved. On success
        ' the grid is reloaded and the fields are locked.
        Try
            'Saving..........................................
            db.Insert_Update_Tbl_FastReceipt(CInt(CurID), LpNumberString, TXBUniqeCode.Text _
                                      , CType(CBXWare.SelectedValue, Integer?) _
                                      , CType(CBXSeller.SelectedValue, Integer?) _
                                      , CType(CBXBuyer.SelectedValue, Integer?) _
                                      , CType(CBXDriver.SelectedValue, Integer?) _
                                      , CType(CBXTruckType.SelectedValue, Integer?) _
                                      , CType(CBXOrigin.SelectedValue, Integer?) _
                                      , CType(CBXDestination.SelectedValue, Integer?) _
                                      , CLng(TXBFirstWeight.Text) _
                                      , TXBFirstDate.Text, TXBFirstTime.Text _
                                      , Output)
            db.SaveChanges()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
            LoadDatagrid()
            ActionObject("Save")
        Catch ex As Exception
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " & Environment.NewLine & ex.ToString)
        End Try
    End Sub
    Private Function Checkdata(pelakstring As String, uniqecodestring As String) As Boolean
        ErrorMessage.Clear()
        ' The function name is the return value; it defaults to True and only the both-empty case
        ' sets it to False.
        Checkdata = True
        If pelakstring.Trim = "------- - ---" And uniqecodestring.Trim.Length() = 0 Then
            ErrorMessage.SetError(TXBLpnumber2Right, "ورود پلاک خودرو به صورت کامل  و یا کد انحصاری اجباری است")
            ErrorMessage.SetError(TXBUniqeCode, "ورود کد انحصاری و یا پلاک خودرو به صورت کامل اجباری است")
            Checkdata = False
        Else
            ErrorMessage.SetError(TXBLpnumber2Right, "")
            ErrorMessage.SetError(TXBUniqeCode, "")
        End If
    End Function
    Private Function CheckRepeat(ByVal HPelak As String, uniqecode As String) As Boolean
        Dim IsRepeat As Boolean = False
        Dim Uniqecoderepeatcount As Integer = 0
        Dim pelakrepeatcount As Integer = 0
        ' Both counts are taken before any error is set, so a repeated plate and a repeated code
        ' can be flagged at the same time.
        ErrorMessage.Clear()
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        ' The placeholder is also 13 characters long, so the explicit comparison is what keeps it
        ' from being counted as a repeat.
        If HPelak.Trim.Length = 13 And HPelak <> "------- - ---" Then
            ' Matches trimmed stored plates against HPelak and leaves out the row whose ID equals
            ' CurID. The unique code below is matched the same way, and it arrives trimmed from
            ' BTXSave.
            pelakrepeatcount = db.Tbl_FastReceipt.Where(Function(x) x.LPNumber.Trim = HPelak).Where(Function(y) y.ID <> CurID).Count
        End If
        If uniqecode.Trim.Length <> 0 Then
            Uniqecoderepeatcount = db.Tbl_FastReceipt.Where(Function(x) x.UniqueCode.Trim = uniqecode).Where(Function(y) y.ID <> CurID).Count
        End If
        If pelakrepeatcount > 0 Then
            ErrorMessage.SetError(TXBLpnumber2Right, "پلاک وارد شده تکراری است")
            IsRepeat = True
        Else
            ErrorMessage.SetError(TXBLpnumber2Right, "")
        End If
        If Uniqecoderepeatcount > 0 Then
            ErrorMessage.SetError(TXBUniqeCode, "کد انحصاری وارد شده تکراری است")
            IsRepeat = True
        Else
            ErrorMessage.SetError(TXBUniqeCode, "")
        End If
        Return IsRepeat
    End Function
    ''' <summary>
    ''' New and Edit enable the same controls, but only New clears them, sets the weight to "0" and
    ''' resets CurID. Save and Cancel are identical: they lock the fields and re-enable the browse
    ''' buttons, and Cancel leaves the typed values on screen. Any other action string changes
    ''' nothing.
    ''' </summary>
    Private Sub ActionObject(ByVal ActionName As String)
        Select Case ActionName
            Case "New"
                BTXNew.Enabled = False
                BTXEdit.Enabled = False
                BTXDelete.Enabled = False
                BTXSave.Enabled = True
                BTXReadWeight.Enabled = True
                TXBLpNumber2left.Enabled = True
                CBXLpLetter.Enabled = True
                TXBLpNumber3.Enabled = True
                TXBLpnumber2Right.Enabled = True
                TXBUniqeCode.Enabled = True
                CBXWare.Enabled = True
                CBXSeller.Enabled = True
                CBXBuyer.Enabled = True
                CBXDriver.Enabled = True
                CBXTruckType.Enabled = True
                CBXOrigin.Enabled = True
                CBXDestination.Enabled = True
                TXBFirstWeight.Enabled = True
                TXBFirstDate.Enabled = True
                TXBFirstTime.Enabled = True
                TXBLpNumber2left.Text = ""
                CBXLpLetter.SelectedIndex = (-1)
                TXBLpNumber3.Text = ""
                TXBLpnumber2Right.Text = ""
                TXBUniqeCode.Text = ""
                CBXWare.Text = ""
                CBXSeller.Text = ""
                CBXBuyer.Text = ""
                CBXDriver.Text = ""
                CBXTruckType.Text = ""
                CBXOrigin.Text = ""
                CBXDestination.Text = ""
                ' The weight starts at "0" instead of blank, so CLng in BTXSave has a number to
                ' convert when no weight is read.
                TXBFirstWeight.Text = "0"
                TXBFirstDate.Text = ""
                TXBFirstTime.Text = ""
                TXBLpNumber2left.Focus()
                ErrorMessage.Clear()
                CurID = 0
            Case "Edit"
                BTXNew.Enabled = False
                BTXEdit.Enabled = False
                BTXDelete.Enabled = False
                BTXSave.Enabled = True
                BTXReadWeight.Enabled = True
                TXBLpNumber2left.Enabled = True
                CBXLpLetter.Enabled = True
                TXBLpNumber3.Enabled = True
                TXBLpnumber2Right.Enabled = True
                TXBUniqeCode.Enabled = True
                CBXWare.Enabled = True
                CBXSeller.Enabled = True
                CBXBuyer.Enabled = True
                CBXDriver.Enabled = True
                CBXTruckType.Enabled = True
                CBXOrigin.Enabled = True
                CBXDestination.Enabled = True
                TXBFirstWeight.Enabled = True
                TXBFirstDate.Enabled = True
                TXBFirstTime.Enabled = True
                TXBLpNumber2left.Focus()
                ErrorMessage.Clear()
            Case "Save"
                BTXNew.Enabled = True
                BTXEdit.Enabled = True
                BTXDelete.Enabled = True
                BTXSave.Enabled = False
                BTXReadWeight.Enabled = False
                TXBLpNumber2left.Enabled = False
                CBXLpLetter.Enabled = False
                TXBLpNumber3.Enabled = False
                TXBLpnumber2Right.Enabled = False
                TXBUniqeCode.Enabled = False
                CBXWare.Enabled = False
                CBXSeller.Enabled = False
                CBXBuyer.Enabled = False
                CBXDriver.Enabled = False
                CBXTruckType.Enabled = False
                CBXOrigin.Enabled = False
                CBXDestination.Enabled = False
                TXBFirstWeight.Enabled = False
                TXBFirstDate.Enabled = False
                TXBFirstTime.Enabled = False
                BTXNew.Focus()
                ErrorMessage.Clear()
            Case "Cancel"
                BTXNew.Enabled = True
                BTXEdit.Enabled = True
                BTXDelete.Enabled = True
                BTXSave.Enabled = False
                BTXReadWeight.Enabled = False
                TXBLpNumber2left.Enabled = False
                CBXLpLetter.Enabled = False
                TXBLpNumber3.Enabled = False
                TXBLpnumber2Right.Enabled = False
                TXBUniqeCode.Enabled = False
                CBXWare.Enabled = False
                CBXSeller.Enabled = False
                CBXBuyer.Enabled = False
                CBXDriver.Enabled = False
                CBXTruckType.Enabled = False
                CBXOrigin.Enabled = False
                CBXDestination.Enabled = False
                TXBFirstWeight.Enabled = False
                TXBFirstDate.Enabled = False
                TXBFirstTime.Enabled = False
                BTXNew.Focus()
                ErrorMessage.Clear()
        End Select
    End Sub

    Private Sub TXBLpNumber2left_GotFocus(sender As System.Object, e As System.EventArgs) Handles TXBLpnumber2Right.GotFocus, TXBLpNumber3.GotFocus, CBXLpLetter.GotFocus, TXBLpNumber2left.GotFocus, TXBUniqeCode.GotFocus, TXBFirstWeight.GotFocus, TXBFirstDate.GotFocus, TXBFirstTime.GotFocus
        ' sender is typed Object, so BackColor is resolved late-bound at run time; this relies on
        ' Option Strict being off, as do the other sender-based handlers here.
        sender.BackColor = Color.Yellow
    End Sub

    Private Sub CBXWare_GotFocus(sender As System.Object, e As System.EventArgs) Handles CBXWare.GotFocus, CBXSeller.GotFocus, CBXBuyer.GotFocus, CBXDriver.GotFocus, CBXTruckType.GotFocus, CBXOrigin.GotFocus, CBXDestination.GotFocus
        sender.BackColor = Color.Yellow
        ' Opening the drop-down on focus shows the list as soon as the user tabs or clicks into a
        ' combo.
        sender.DroppedDown = True

    End Sub
    ''' <summary>
    ''' The combos' LostFocus events are also handled by TXBLpNumber2left_LostFocus, so both
    ''' handlers run, and both reset the back colour.
    ''' </summary>
    Private Sub CBXWare_LostFocus(sender As System.Object, e As System.EventArgs) Handles CBXWare.LostFocus, CBXSeller.LostFocus, CBXBuyer.LostFocus, CBXDriver.LostFocus, CBXTruckType.LostFocus, CBXOrigin.LostFocus, CBXDestination.LostFocus
        sender.BackColor = Color.White
        sender.DroppedDown = False
        ' An empty choice is replaced by the first item, so leaving a list that has items never
        ' keeps a blank.
        If (sender.SelectedIndex = -1 Or sender.text = "") AndAlso sender.Items.Count > 0 Then
            sender.SelectedIndex = 0
        End If

    End Sub
    Private Sub TXBFirstWeight_GotFocus(sender As System.Object, e As System.EventArgs) Handles TXBFirstWeight.GotFocus
        sender.BackColor = Color.Yellow
    End Sub
    Private Sub TXBLpNumber2left_LostFocus(sender As Object, e As System.EventArgs) Handles TXBLpnumber2Right.LostFocus, TXBLpNumber3.LostFocus, CBXLpLetter.LostFocus, TXBLpNumber2left.LostFocus, TXBUniqeCode.LostFocus, CBXSeller.LostFocus, CBXBuyer.LostFocus, CBXWare.LostFocus, CBXDriver.LostFocus, CBXTruckType.LostFocus, CBXOrigin.LostFocus, CBXDestination.LostFocus, TXBFirstWeight.LostFocus, TXBFirstDate.LostFocus, TXBFirstTime.LostFocus
        sender.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' CBXLpLetter also runs TXBLpNumber2left_LostFocus. Leaving it with no selection picks the
    ''' first letter, so the plate always gets a letter once the box has been visited.
    ''' </summary>
    Private Sub CBXLpLetter_LostFocus(sender As Object, e As System.EventArgs) Handles CBXLpLetter.LostFocus
        sender.BackColor = Color.White
        If CBXLpLetter.SelectedIndex = -1 Then
            CBXLpLetter.SelectedIndex = 0
        End If
    End Sub
    Private Sub TXBLpNumber2left_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        TXBLpNumber2left.KeyPress, TXBLpnumber2Right.KeyPress, TXBLpNumber3.KeyPress
        ' Allows digits, Backspace and "." (46). Enter is not among them, so it is already
        ' marked handled here and only turned into a Tab below.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) And e.KeyChar <> Convert.ToChar(46) Then
            e.Handled = True
        End If
        ' Enter is turned into Tab, so pressing Enter in a plate box moves on instead of doing
        ' nothing.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
        End If
    End Sub
    ''' <summary>
    ''' Enter in any other field, or on the control itself, becomes Tab and is marked handled so the
    ''' key goes no further.
    ''' </summary>
    Private Sub UCFastReceipt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        MyBase.KeyPress, TXBUniqeCode.KeyPress, CBXSeller.KeyPress, CBXBuyer.KeyPress, CBXDriver.KeyPress, CBXWare.KeyPress, _
        CBXTruckType.KeyPress, CBXDestination.KeyPress, CBXOrigin.KeyPress, TXBFirstWeight.KeyPress, CBXLpLetter.KeyPress, _
        TXBFirstDate.KeyPress, TXBFirstTime.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Auto-advance chain for the plate: two digits here go to the letter, the letter goes to the
    ''' three-digit box, three digits go to the other two-digit box, and two digits there go to the
    ''' unique code.
    ''' </summary>
    Private Sub TXBLpNumber2left_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXBLpNumber2left.TextChanged
        If TXBLpNumber2left.Text.Length = 2 Then
            Me.CBXLpLetter.Focus()
        End If
    End Sub

    Private Sub CBXLpLetter_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CBXLpLetter.SelectedIndexChanged
        ' Clearing the letter to -1, as New does, raises this event too, and the check keeps that
        ' reset from moving focus.
        If CBXLpLetter.SelectedIndex <> -1 Then
            Me.TXBLpNumber3.Focus()
        End If


    End Sub

    Private Sub TXBLpNumber3_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXBLpNumber3.TextChanged
        ' Fires only on exactly three characters, so deleting back below three leaves focus where
        ' it is.
        If TXBLpNumber3.Text.Length = 3 Then
            Me.TXBLpnumber2Right.Focus()
        End If
    End Sub

    Private Sub TXBLpnumber2Right_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXBLpnumber2Right.TextChanged
        ' Completing the last two-digit part moves to the unique code, the plate's alternative in
        ' Checkdata.
        If TXBLpnumber2Right.Text.Length = 2 Then
            Me.TXBUniqeCode.Focus()
        End If
    End Sub
End Class
