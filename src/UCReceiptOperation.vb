' Drives a receipt screen on which a truck's load is recorded by two weighings. Each kind of basic
' data (ware, seller, buyer, driver, truck type, origin, destination) appears both as a combo box
' and as an ID text box, and the focus handlers keep each pair in step in both directions. The
' lists come from the database through LoadComboBox, which the fast-receipt, search, add and
' list-click paths call before they set a selection. A fast receipt, a search or a new basic-data
' entry fills the fields, the read buttons copy the current weight with its date and time, and
' TextChanged derives the net weight and the total tariff. Shared state lives in PrjVariant, whose
' flags are set before a dialog opens and read back after it closes, and each handler that queries
' opens its own BasculedbEntities context.
Imports System.Data.Entity

Partial Public Class UCReceiptOperation
    Inherits System.Windows.Forms.UserControl
#Region "Buttons Actions"

    ''' <summary>
    ''' Fills the form from a stored fast receipt. The receipt is found by the unique code typed in
    ''' TXBUniqeCode, or by the value in PrjVariant.Pelak when PrjVariant.UniqeCodeSign is False.
    ''' </summary>
    Private Sub BTXFastReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXFastReceipt.Click
        CreatePelak()
        Dim FastReceipt As Tbl_FastReceipt
        Dim Ware As Tbl_Ware
        Dim TruckType As Tbl_TruckType
        Dim FWareID As Long
        Dim FTruckTypeID As Long
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        If PrjVariant.UniqeCodeSign Then
            ' FirstOrDefault gives Nothing when the record was deleted after the lookup that
            ' enabled this button; then nothing is filled.
            FastReceipt = (From x In db.Tbl_FastReceipt Where x.UniqueCode.Trim = TXBUniqeCode.Text.Trim).FirstOrDefault
            If FastReceipt Is Nothing Then Exit Sub
            PrjVariant.Pelak = FastReceipt.LPNumber
            ' PrjVariant.Pelak is split at fixed positions and needs at least 13 characters, or
            ' Substring throws. Indices 0–1, 3–5, 7–9 (trimmed) and 11–12 go to the four plate
            ' boxes, and the characters at indices 2, 6 and 10 are skipped.
            TXBLpnumber2Right.Text = PrjVariant.Pelak.Substring(0, 2)
            TXBLpNumber3.Text = PrjVariant.Pelak.Substring(3, 3)
            CBXLpLetter.Text = PrjVariant.Pelak.Substring(7, 3).Trim
            TXBLpNumber2left.Text = PrjVariant.Pelak.Substring(11, 2)
        Else
            ' Here the plate is compared as it stands, without the trimming used in the
            ' unique-code branch, so its spacing must agree with the stored LPNumber.
            FastReceipt = (From x In db.Tbl_FastReceipt Where x.LPNumber = PrjVariant.Pelak).FirstOrDefault
            If FastReceipt Is Nothing Then Exit Sub
        End If


        ' Lists are reloaded first so that rows added since the control loaded can be selected by
        ' the IDs below.
        LoadComboBox()

        ' Each ID goes to its text box and then, through Val and CInt, to the matching list. Val
        ' reads only the leading number, so an empty text gives 0.
        TXBIDWare.Text = FastReceipt.IDWare
        CBXWare.SelectedValue = CInt(Val(TXBIDWare.Text))

        TXBIDSeller.Text = FastReceipt.IDSeller
        CBXSeller.SelectedValue = CInt(Val(TXBIDSeller.Text))

        TXBIDBuyer.Text = FastReceipt.IDBuyer
        CBXBuyer.SelectedValue = CInt(Val(TXBIDBuyer.Text))

        TXBIDDriver.Text = FastReceipt.IDDriver
        CBXDriver.SelectedValue = CInt(Val(TXBIDDriver.Text))

        TXBIDTruckType.Text = FastReceipt.IDTruckType
        CBXTruckType.SelectedValue = CInt(Val(TXBIDTruckType.Text))

        TXBIDOrigin.Text = FastReceipt.IDOrigin
        CBXOrigin.SelectedValue = CInt(Val(TXBIDOrigin.Text))

        TXBIDDestination.Text = FastReceipt.IDDestination
        CBXDestination.SelectedValue = CInt(Val(TXBIDDestination.Text))

        TXBFirstWeight.Text = FastReceipt.FirstWeight
        TXBFirstDate.Text = FastReceipt.FirstDate
        TXBFirstTime.Text = FastReceipt.FirstTime


        ' The IDs used for price and tariff are read back from the lists rather than from the fast
        ' receipt, so they follow whatever the lists actually selected.
        FWareID = Val(CBXWare.SelectedValue)
        FTruckTypeID = Val(CBXTruckType.SelectedValue)

        Ware = (From x In db.Tbl_Ware Where x.ID = FWareID).FirstOrDefault
        TruckType = (From x In db.Tbl_TruckType Where x.ID = FTruckTypeID).FirstOrDefault

        ' Only the first tariff is filled here; setting it raises the TextChanged handler at the
        ' end of the class, which recomputes the total tariff.
        TXBWarePrice.Text = Ware.WarePrice
        TXBFirstTariff.Text = TruckType.TruckTariff
        ' CurID of 0 marks that no stored receipt is current, and the delete button passes this
        ' value on.
        CurID = 0
    End Sub

    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        ' Clearing the parent's controls takes this screen off its host; the background timer flag
        ' is switched back on before the control disposes itself.
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub

    Private Sub BTXCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXCancel.Click
        ActionObject("Cancel")
    End Sub

    Private Sub BTXNewReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXNewReceipt.Click
        ActionObject("New")
    End Sub

    Private Sub BTXNewReceiptNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXNewReceiptNumber.Click
        TXBReceiptNumber.Text = CreateReceiptNumber()
    End Sub

    Private Sub BTXDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXDelete.Click
        ' Deletion needs the PrjVariant.UserDeletRecord permission and a Yes in the confirmation
        ' box; either refusal leaves the data untouched.
        If PrjVariant.UserDeletRecord = False Then
            MessageBox.Show("شما دسترسی لازم جهت حذف را ندارید . لطفا با مدیر سیستم تماس بگیرید")
        ElseIf MessageBox.Show("آیا مطمئن به حذف این قبض هستید", "توجه", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
            Try
                ' CurID is the receipt loaded on screen. Delete_Tbl_ReceiptData runs before
                ' SaveChanges, and the screen is reset through ActionObject only when both
                ' succeed. Any exception is shown with its full text and leaves the screen as it
                ' was.
                db.Delete_Tbl_ReceiptData(CInt(CurID), Output)
                db.SaveChanges()
                MessageBox.Show("قبض مورد نظر حذف گردید")
                ActionObject("Cancel")
            Catch ex As Exception
                MessageBox.Show("خطا در حذف رکورد انتخاب شده" & ex.ToString())
            End Try
        End If
    End Sub

    Private Sub BTXReadFirstWeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXReadFirstWeight.Click
        ' Copies the live reading in PrjVariant.Weight, the date from tarikh.TarikhRuz and
        ' TimeString, the system time as HH:mm:ss. The weight change recomputes the net weight
        ' through TextChanged.
        TXBFirstWeight.Text = PrjVariant.Weight
        TXBFirstDate.Text = tarikh.TarikhRuz
        TXBFirstTime.Text = TimeString
    End Sub

    Private Sub BTXReadSecondWeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXReadSecondWeight.Click
        ' Same as the first weighing, for the second set of boxes; once both weights are above
        ' zero, the net weight appears.
        TXBSecondWeight.Text = PrjVariant.Weight
        TXBSecondDate.Text = tarikh.TarikhRuz
        TXBSecondTime.Text = TimeString
    End Sub

    ''' <summary>
    ''' Opens the basic-data screen in auxiliaryForm; the item saved or picked there is selected here.
    ''' </summary>
    Private Sub BTXAddWare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXAddWare.Click, BTXAddSeller.Click, BTXAddBuyer.Click, BTXAddDriver.Click, BTXAddTruckType.Click, BTXAddOrigin.Click, BTXAddDestination.Click
        ' The origin and destination buttons both fall to Case Else and open the same
        ' UCOriginDestination screen; the second Select tells them apart.
        Select Case sender.Name
            Case "BTXAddWare"
                PrjVariant.USerControlName = "UCWare"
            Case "BTXAddSeller"
                PrjVariant.USerControlName = "UCSeller"
            Case "BTXAddBuyer"
                PrjVariant.USerControlName = "UCBuyer"
            Case "BTXAddDriver"
                PrjVariant.USerControlName = "UCDriver"
            Case "BTXAddTruckType"
                PrjVariant.USerControlName = "UCTruckType"
            Case Else
                PrjVariant.USerControlName = "UCOriginDestination"
        End Select
        ' Both flags are set before the modal dialog opens. UCCancel is cleared so that only a
        ' True set during the dialog skips the selection below.
        PrjVariant.EnterBasicDataFromReceiptFormSign = True
        PrjVariant.UCCancel = False
        auxiliaryForm.ShowDialog()
        If PrjVariant.UCCancel Then Exit Sub
        ' Reloading before selecting lets a newly saved row be found; the ID is the value the
        ' dialog left in PrjVariant.BasicDataSelectedValue.
        LoadComboBox()
        Dim ID As Integer = PrjVariant.BasicDataSelectedValue
        Select Case sender.Name
            Case "BTXAddWare"
                CBXWare.SelectedValue = ID
                TXBIDWare.Text = ID
            Case "BTXAddSeller"
                CBXSeller.SelectedValue = ID
                TXBIDSeller.Text = ID
            Case "BTXAddBuyer"
                CBXBuyer.SelectedValue = ID
                TXBIDBuyer.Text = ID
            Case "BTXAddDriver"
                CBXDriver.SelectedValue = ID
                TXBIDDriver.Text = ID
            Case "BTXAddTruckType"
                CBXTruckType.SelectedValue = ID
                TXBIDTruckType.Text = ID
            Case "BTXAddOrigin"
                CBXOrigin.SelectedValue = ID
                TXBIDOrigin.Text = ID
            Case "BTXAddDestination"
                CBXDestination.SelectedValue = ID
                TXBIDDestination.Text = ID
        End Select
    End Sub

    ''' <summary>
    ''' Lets the user pick any receipt in UCSearch (auxiliaryForm) and loads it for editing.
    ''' </summary>
    Private Sub BTXSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSearch.Click
        PrjVariant.USerControlName = "UCSearch"
        PrjVariant.UCCancel = False
        auxiliaryForm.ShowDialog()
        If PrjVariant.UCCancel Then Exit Sub
        ' TimerCheckPelak is stopped before the chosen receipt is loaded, and the lists are
        ' reloaded so that LoadSearchedReceipt works against current rows.
        TimerCheckPelak.Enabled = False
        LoadComboBox()
        LoadSearchedReceipt()
    End Sub

#End Region
#Region "TextBoxes Actions"
    Private Sub TXBLpNumber2left_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBLpnumber2Right.LostFocus, TXBLpNumber3.LostFocus, CBXLpLetter.LostFocus, TXBLpNumber2left.LostFocus, TXBUniqeCode.LostFocus, MTXBDate.LostFocus, TXBReceiptNumber.LostFocus, TXBWarePrice.LostFocus, TXBWeightDrop.LostFocus, TXBRemark.LostFocus, TXBOriginNumber.LostFocus, TXBOriginWeight.LostFocus, TXBDiscount.LostFocus, TXBTax.LostFocus, TXBFirstWeight.LostFocus, TXBSecondWeight.LostFocus, TXBFirstDate.LostFocus, TXBSecondDate.LostFocus, TXBFirstTime.LostFocus, TXBSecondTime.LostFocus
        ' Every edit box turns white again on leaving. Leaving either weight box also marks that
        ' weight as entered by hand, whether or not its text changed.
        sender.BackColor = Color.White
        Select Case sender.Name
            Case "TXBFirstWeight"
                FirstWeightManualEnter = True
            Case "TXBSecondWeight"
                SecondWeightManualEnter = True
        End Select
    End Sub

    Private Sub TXBLpNumber2left_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBLpnumber2Right.GotFocus, TXBLpNumber3.GotFocus, CBXLpLetter.GotFocus, TXBLpNumber2left.GotFocus, TXBUniqeCode.GotFocus, TXBIDWare.GotFocus, TXBIDSeller.GotFocus, TXBIDBuyer.GotFocus, TXBIDDriver.GotFocus, TXBIDTruckType.GotFocus, TXBIDOrigin.GotFocus, TXBIDDestination.GotFocus, MTXBDate.GotFocus, TXBReceiptNumber.GotFocus, TXBWarePrice.GotFocus, TXBWeightDrop.GotFocus, TXBRemark.GotFocus, TXBOriginNumber.GotFocus, TXBOriginWeight.GotFocus, TXBDiscount.GotFocus, TXBTax.GotFocus, TXBFirstWeight.GotFocus, TXBSecondWeight.GotFocus, TXBFirstDate.GotFocus, TXBSecondDate.GotFocus, TXBFirstTime.GotFocus, TXBSecondTime.GotFocus
        ' The focused box is shown in yellow; the ID boxes listed here turn white again in their
        ' own LostFocus handler further down.
        sender.BackColor = Color.Yellow
    End Sub

#End Region
#Region "ComboBoxes Actions"

    Private Sub CBXWare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBXWare.Click, CBXSeller.Click, CBXBuyer.Click, CBXDriver.Click, CBXTruckType.Click, CBXOrigin.Click, CBXDestination.Click
        ' Reloads before opening so rows added elsewhere show up; LoadComboBox keeps the current
        ' selection.
        LoadComboBox()
        sender.DroppedDown = True
    End Sub

    Private Sub CBXWare_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBXWare.GotFocus, CBXSeller.GotFocus, CBXBuyer.GotFocus, CBXDriver.GotFocus, CBXTruckType.GotFocus, CBXOrigin.GotFocus, CBXDestination.GotFocus
        sender.BackColor = Color.Yellow
        ' Entering a list, by keyboard or by mouse, opens it at once.
        sender.DroppedDown = True
    End Sub

    Private Sub CBXWare_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBXWare.LostFocus, CBXSeller.LostFocus, CBXBuyer.LostFocus, CBXDriver.LostFocus, CBXTruckType.LostFocus, CBXOrigin.LostFocus, CBXDestination.LostFocus
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim Ware As Tbl_Ware
        sender.BackColor = Color.White
        sender.DroppedDown = False
        ' A list left with no selection or with empty text falls back to its first item. This
        ' needs at least one item, since SelectedIndex 0 throws on an empty list.
        If sender.SelectedIndex = -1 Or sender.text = "" Then
            sender.SelectedIndex = 0
        End If
        ' The selected value is copied to the paired ID box; for a ware, the price is also looked
        ' up again.
        Select Case sender.Name
            Case Is = "CBXWare"
                TXBIDWare.Text = sender.Selectedvalue
                Dim XWareID As Integer = Val(TXBIDWare.Text)
                Ware = (From x In db.Tbl_Ware Where x.ID = XWareID).FirstOrDefault
                TXBWarePrice.Text = Ware.WarePrice
            Case Is = "CBXSeller"
                TXBIDSeller.Text = sender.Selectedvalue
            Case Is = "CBXBuyer"
                TXBIDBuyer.Text = sender.Selectedvalue
            Case Is = "CBXDriver"
                TXBIDDriver.Text = sender.Selectedvalue
            Case Is = "CBXTruckType"
                TXBIDTruckType.Text = sender.Selectedvalue
            Case Is = "CBXOrigin"
                TXBIDOrigin.Text = sender.Selectedvalue
            Case Is = "CBXDestination"
                TXBIDDestination.Text = sender.Selectedvalue
        End Select
    End Sub

#End Region
#Region "ID TextBoxes Actions"
    Private Sub TXBIDWare_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBIDWare.LostFocus, TXBIDSeller.LostFocus, TXBIDBuyer.LostFocus, TXBIDDriver.LostFocus, TXBIDTruckType.LostFocus, TXBIDOrigin.LostFocus, TXBIDDestination.LostFocus
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim Ware As Tbl_Ware
        sender.BackColor = Color.White
        Select Case sender.Name
            ' A typed ID selects the list item with that value, and an empty list text is taken as
            ' no match, after which the first item is chosen. For example, "7x" is read by Val as
            ' 7, and text with no leading digits gives 0.
            Case Is = "TXBIDWare"
                Dim XWareID As Integer
                XWareID = Val(TXBIDWare.Text)
                CBXWare.SelectedValue = XWareID
                If CBXWare.Text = "" Then
                    CBXWare.SelectedIndex = 0
                    ' An unknown ware ID sets the price to 0 instead of looking up a row.
                    TXBWarePrice.Text = "0"
                Else
                    Ware = (From x In db.Tbl_Ware Where x.ID = XWareID).FirstOrDefault
                    TXBWarePrice.Text = Ware.WarePrice
                End If

            Case Is = "TXBIDSeller"
                CBXSeller.SelectedValue = CInt(Val(TXBIDSeller.Text))
                If CBXSeller.Text = "" Then
                    CBXSeller.SelectedIndex = 0
                End If
            Case Is = "TXBIDBuyer"
                CBXBuyer.SelectedValue = CInt(Val(TXBIDBuyer.Text))
                If CBXBuyer.Text = "" Then
                    CBXBuyer.SelectedIndex = 0
                End If
            Case Is = "TXBIDDriver"
                CBXDriver.SelectedValue = CInt(Val(TXBIDDriver.Text))
                If CBXDriver.Text = "" Then
                    CBXDriver.SelectedIndex = 0
                End If
            Case Is = "TXBIDTruckType"
                CBXTruckType.SelectedValue = CInt(Val(TXBIDTruckType.Text))
                If CBXTruckType.Text = "" Then
                    CBXTruckType.SelectedIndex = 0
                End If
            Case Is = "TXBIDOrigin"
                CBXOrigin.SelectedValue = CInt(Val(TXBIDOrigin.Text))
                If CBXOrigin.Text = "" Then
                    CBXOrigin.SelectedIndex = 0
                End If
            Case Is = "TXBIDDestination"
                CBXDestination.SelectedValue = CInt(Val(TXBIDDestination.Text))
                If CBXDestination.Text = "" Then
                    CBXDestination.SelectedIndex = 0
                End If
                ' Leaving the destination ID moves focus straight to TXBOriginNumber.
                TXBOriginNumber.Focus()
        End Select
    End Sub

#End Region
#Region "Enable And Disable Textboxes Action"

    ''' <summary>
    ''' Disables a fixed set of controls: the unique code, driver, truck type, origin and
    ''' destination with their ID boxes and add buttons, the three origin boxes, price, discount,
    ''' drop, tax, the three tariffs, both import/export buttons, the fast and new receipt buttons
    ''' and both picture buttons. Controls not named here, such as the plate, ware, seller, buyer
    ''' and weight boxes, keep their state.
    ''' </summary>
    Private Sub ExecuteSoftplanAccess()
        TXBUniqeCode.Enabled = False
        CBXDriver.Enabled = False
        CBXTruckType.Enabled = False
        CBXOrigin.Enabled = False
        CBXDestination.Enabled = False
        TXBIDDriver.Enabled = False
        TXBIDTruckType.Enabled = False
        TXBIDOrigin.Enabled = False
        TXBIDDestination.Enabled = False
        TXBOriginNumber.Enabled = False
        TXBOriginDate.Enabled = False
        TXBOriginWeight.Enabled = False
        TXBWarePrice.Enabled = False
        TXBDiscount.Enabled = False
        TXBWeightDrop.Enabled = False
        TXBTax.Enabled = False
        RBTImport.Enabled = False
        RBTExport.Enabled = False
        TXBFirstTariff.Enabled = False
        TXBSecondTariff.Enabled = False
        TXBFTotalTariff.Enabled = False
        BTXFastReceipt.Enabled = False
        BTXNewReceipt.Enabled = False
        BTXAddDriver.Enabled = False
        BTXAddTruckType.Enabled = False
        BTXAddOrigin.Enabled = False
        BTXAddDestination.Enabled = False
        BTXFirstPic.Enabled = False
        BTXSecondPic.Enabled = False
    End Sub

#End Region

    ''' <summary>
    ''' Fills the lists from the basic data; the designer sets each list's display and value members.
    ''' </summary>
    Private Sub LoadComboBox()
        ' Each list keeps the item chosen before the reload.
        Dim Lists() As ComboBox = {CBXWare, CBXSeller, CBXBuyer, CBXDriver, CBXTruckType, CBXOrigin, CBXDestination}
        ' Selected values are captured before the data sources change, because binding a new list
        ' resets each selection; they are restored by value afterwards.
        Dim Chosen() As Object = Lists.Select(Function(c) c.SelectedValue).ToArray
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        BSWare.DataSource = db.Tbl_Ware.OrderBy(Function(y) y.WareName).ToList
        ' Persons share one table and are split by PersonTypeCode: 1 gives sellers, 2 buyers and 3
        ' drivers.
        BSSeller.DataSource = db.Tbl_Person.Where(Function(x) x.PersonTypeCode = 1).OrderBy(Function(y) y.PersonName).ToList
        BSBuyer.DataSource = db.Tbl_Person.Where(Function(x) x.PersonTypeCode = 2).OrderBy(Function(y) y.PersonName).ToList
        BSDriver.DataSource = db.Tbl_Person.Where(Function(x) x.PersonTypeCode = 3).OrderBy(Function(y) y.PersonName).ToList
        BSTruckType.DataSource = db.Tbl_TruckType.OrderBy(Function(y) y.TruckName).ToList
        BSOrigin.DataSource = db.Tbl_OriginDestination.OrderBy(Function(y) y.OriginDestinationName).ToList
        ' Origin and destination read the same table in two separate queries, each binding its own
        ' list.
        BSDestination.DataSource = db.Tbl_OriginDestination.OrderBy(Function(y) y.OriginDestinationName).ToList
        For i As Integer = 0 To Lists.Length - 1
            ' A list that had nothing selected keeps whatever the new binding chose. A saved ID
            ' whose row is gone finds no item.
            If Chosen(i) IsNot Nothing Then Lists(i).SelectedValue = Chosen(i)
        Next
    End Sub

    ''' <summary>
    ''' The receipt print settings from the first settings row, so a change there applies to the next print.
    ''' </summary>
    Private Sub loadCurrentSoftwareseting()
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        ' No ordering is applied, so with several rows the one used is whichever the database
        ' returns first. The format code is stored as text in PrjVariant.CurReceiptFormat.
        Dim swareseting As Tbl_SoftwareSeting = db.Tbl_SoftwareSeting.FirstOrDefault
        PrjVariant.CurReceiptFormat = swareseting.ReceiptTypeCode.ToString
        PrjVariant.ReceiptDirectPrint = swareseting.ReceiptDirectPrint
    End Sub

    Private Sub UCReceiptOperation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lists are filled once when the control loads; later reloads happen on demand.
        LoadComboBox()
    End Sub

    Private Sub CBXWare_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBXWare.SelectedIndexChanged
        ' Index -1 occurs while a list is being rebound or when a value has no match, and there is
        ' no ware to read then. Otherwise the ID box and price follow the selection, and a missing
        ' ware row gives the default value of WarePrice.
        If CBXWare.SelectedIndex = -1 Then Exit Sub
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim XWareID As Integer = CBXWare.SelectedValue
        TXBIDWare.Text = XWareID
        TXBWarePrice.Text = (From x In db.Tbl_Ware Where x.ID = XWareID Select x.WarePrice).FirstOrDefault
    End Sub

    Private Sub RBTImport_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTImport.CheckedChanged, RBTExport.CheckedChanged
        ' Both buttons share this handler, and each toggle raises it once per button. The result
        ' depends only on RBTImport, so the second call leaves the same values.
        ImpStatus = RBTImport.Checked
        ImpExpStatusName = If(RBTImport.Checked, "وارده", "صادره")
    End Sub

    ''' <summary>
    ''' Net weight is the difference of the two weights once both are taken; the total tariff is the sum of both tariffs.
    ''' </summary>
    Private Sub TXBFirstWeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBFirstWeight.TextChanged, TXBSecondWeight.TextChanged, TXBFirstTariff.TextChanged, TXBSecondTariff.TextChanged
        ' Example: a first weight of 12500 and a second of 31200 give a net of 18700, and the
        ' reverse order gives the same through Math.Abs, so either weighing may be the loaded one.
        ' A blank or zero weight keeps the net at 0. Tariffs of 20 and 35 give 55, and a blank
        ' tariff counts as 0 through Val.
        If Val(TXBFirstWeight.Text) > 0 And Val(TXBSecondWeight.Text) > 0 Then
            TXBNetWeight.Text = Math.Abs(Val(TXBSecondWeight.Text) - Val(TXBFirstWeight.Text))
        Else
            TXBNetWeight.Text = "0"
        End If
        TXBFTotalTariff.Text = Val(TXBFirstTariff.Text) + Val(TXBSecondTariff.Text)
    End Sub
End Class
