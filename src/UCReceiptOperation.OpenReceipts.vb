' Finds open receipts (status code 0) in the receipt table by unique code or by plate number, and
' fills this control's inputs from the match. CheckReceipts counts the matches and branches. With
' no match the form goes to "New". With exactly one, the record is copied into the controls and
' the form goes to "Edit". With more, a modal list opens, and the chosen ID comes back through
' PrjVariant.SearchedID for LoadSearchedReceipt. Both loaders cut the stored plate string at fixed
' offsets, and both set CurID and ReceiptStatusCode before calling ActionObject("Edit").
Imports System.Data.Entity
Partial Public Class UCReceiptOperation
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' SerchType "UniqeCode" searches by unique code, and any other value searches by plate. The
    ''' stored column is trimmed before comparing, but inputstring is not.
    ''' </summary>
    Private Function CheckReceipts(ByVal SerchType As String, ByVal inputstring As String) As Boolean
        Dim x As Object
        Dim y As Int32 = 0
        ' The combo lists are refilled first, so the SelectedValue assignments below have items to
        ' match.
        LoadComboBox()
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        If SerchType = "UniqeCode" Then
            ' Count and FirstOrDefault run as two separate queries. x is the first open match, or
            ' Nothing when there is none.
            y = (From byp In db.Tbl_ReceiptData
                 Where byp.UniqeCode.Trim = inputstring And byp.ReceiptStatusCode = 0
                Select byp).Count
            x = (From byp In db.Tbl_ReceiptData
                 Where byp.UniqeCode.Trim = inputstring And byp.ReceiptStatusCode = 0
                 Select byp).FirstOrDefault

            ' If no open receipt has this unique code, the plate boxes get placeholder text, and
            ' the plate and code inputs are disabled before the form switches to "New".
            If y = 0 Then
                TXBLpNumber2left.Text = "--"
                CBXLpLetter.Text = "-"
                TXBLpNumber3.Text = "---"
                TXBLpnumber2Right.Text = "--"
                TXBLpNumber2left.Enabled = False
                CBXLpLetter.Enabled = False
                TXBLpNumber3.Enabled = False
                TXBLpnumber2Right.Enabled = False
                TXBUniqeCode.Enabled = False
            End If
        Else
            y = (From byp In db.Tbl_ReceiptData
                 Where byp.LPNumber.Trim = inputstring And byp.ReceiptStatusCode = 0
                Select byp).Count

            x = (From byp In db.Tbl_ReceiptData
                 Where byp.LPNumber.Trim = inputstring And byp.ReceiptStatusCode = 0
                 Select byp).FirstOrDefault

        End If

        ' The match count picks the path: 0 starts a new receipt, 1 edits that receipt, and 2 or
        ' more make the user choose from a list.
        If y = 0 Then
            ActionObject("New")
        ElseIf y = 1 Then
            ' x is declared As Object, so these member reads are resolved late-bound at run time.
            CurID = x.ID
            PrjVariant.Pelak = x.LPNumber
            ' The plate string is split by position: characters 0–1, 3–5, 7–9 (trimmed) and 11–12.
            ' The stored value must therefore be at least 13 characters long, or Substring throws.
            TXBLpnumber2Right.Text = PrjVariant.Pelak.Substring(0, 2)
            TXBLpNumber3.Text = PrjVariant.Pelak.Substring(3, 3)
            CBXLpLetter.Text = PrjVariant.Pelak.Substring(7, 3).Trim
            TXBLpNumber2left.Text = PrjVariant.Pelak.Substring(11, 2)
            ' On a unique-code search the code box already holds the user's input, so it is copied
            ' only on a plate search.
            If SerchType = "Pelak" Then TXBUniqeCode.Text = x.UniqeCode
            TXBIDWare.Text = x.IDWare
            CBXWare.SelectedValue = x.IDWare
            TXBIDSeller.Text = x.IDPersonSeller
            CBXSeller.SelectedValue = x.IDPersonSeller
            TXBIDBuyer.Text = x.IDPersonBuyer
            CBXBuyer.SelectedValue = x.IDPersonBuyer
            TXBIDDriver.Text = x.IDPersonDriver
            CBXDriver.SelectedValue = x.IDPersonDriver
            TXBIDTruckType.Text = x.IDTruckType
            CBXTruckType.SelectedValue = x.IDTruckType
            TXBIDOrigin.Text = x.IDOrigin
            CBXOrigin.SelectedValue = x.IDOrigin
            TXBIDDestination.Text = x.IDDestination
            CBXDestination.SelectedValue = x.IDDestination
            MTXBDate.Text = x.ReceiptDate
            TXBReceiptNumber.Text = x.ReceiptNumber
            TXBOriginNumber.Text = x.OriginReceiptNumber
            TXBOriginDate.Text = x.OriginReceiptDate
            TXBOriginWeight.Text = x.OriginReceiptWeight
            TXBWarePrice.Text = x.WarePrice
            TXBDiscount.Text = x.DiscountPercent
            TXBWeightDrop.Text = x.WeightDropPercent
            TXBTax.Text = x.TaxPercent
            ' True in OperateTypeCode selects Import, and anything else selects Export. Both radio
            ' buttons are set explicitly.
            If x.OperateTypeCode = True Then
                RBTImport.Checked = True
                RBTExport.Checked = False
            Else
                RBTImport.Checked = False
                RBTExport.Checked = True
            End If
            TXBRemark.Text = x.ReceiptRemark
            TXBFirstWeight.Text = x.FirstWeight
            TXBFirstDate.Text = x.FirstWeightDate
            TXBFirstTime.Text = x.FirstWeightTime
            TXBFirstTariff.Text = x.FirstWeightTariff
            TXBSecondWeight.Text = x.SecondWeight
            TXBSecondDate.Text = x.SecondWeightDate
            TXBSecondTime.Text = x.SecondWeightTime
            TXBSecondTariff.Text = x.SecondWeightTariff
            TXBNetWeight.Text = x.NetWeight
            PrjVariant.WareEvaluated = x.WareEvaluated
            ReceiptStatusCode = x.ReceiptStatusCode
            ActionObject("Edit")
        Else
            ' This names the user control the auxiliary form shows. UCCancel is cleared before the
            ' modal dialog, so a value left by an earlier dialog is not read as this one's result.
            PrjVariant.USerControlName = "UCFirstWeightingList"
            PrjVariant.UCCancel = False
            auxiliaryForm.ShowDialog()
            If PrjVariant.UCCancel = False Then
                LoadSearchedReceipt()
            Else
                ' On cancel, the plate placeholders are restored only when UniqeCodeSign is set.
                ' Either way, the form goes to "New".
                If PrjVariant.UniqeCodeSign = True Then
                    TXBLpNumber2left.Text = "--"
                    CBXLpLetter.Text = "-"
                    TXBLpNumber3.Text = "---"
                    TXBLpnumber2Right.Text = "--"
                End If
                ActionObject("New")
            End If
        End If
    End Function

    ''' <summary>
    ''' Loads the receipt picked in a list (PrjVariant.SearchedID) for editing.
    ''' </summary>
    Friend Sub LoadSearchedReceipt()
        ' This repeats the single-match mapping in CheckReceipts, but the lookup is by ID with no
        ' status filter, and the unique code is always copied.
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim myQuery = (From byp In db.Tbl_ReceiptData
          Where byp.ID = PrjVariant.SearchedID
            Select byp).FirstOrDefault
        ' Same fixed plate offsets as in CheckReceipts: 0–1, 3–5, 7–9 and 11–12.
        PrjVariant.Pelak = myQuery.LPNumber
        TXBLpnumber2Right.Text = PrjVariant.Pelak.Substring(0, 2)
        TXBLpNumber3.Text = PrjVariant.Pelak.Substring(3, 3)
        CBXLpLetter.Text = PrjVariant.Pelak.Substring(7, 3).Trim
        TXBLpNumber2left.Text = PrjVariant.Pelak.Substring(11, 2)
        ' CurID is set from the loaded row before ActionObject("Edit") runs at the end.
        CurID = myQuery.ID
        TXBUniqeCode.Text = myQuery.UniqeCode
        TXBIDWare.Text = myQuery.IDWare
        CBXWare.SelectedValue = myQuery.IDWare
        TXBIDSeller.Text = myQuery.IDPersonSeller
        CBXSeller.SelectedValue = myQuery.IDPersonSeller
        TXBIDBuyer.Text = myQuery.IDPersonBuyer
        CBXBuyer.SelectedValue = myQuery.IDPersonBuyer
        TXBIDDriver.Text = myQuery.IDPersonDriver
        CBXDriver.SelectedValue = myQuery.IDPersonDriver
        TXBIDTruckType.Text = myQuery.IDTruckType
        CBXTruckType.SelectedValue = myQuery.IDTruckType
        TXBIDOrigin.Text = myQuery.IDOrigin
        CBXOrigin.SelectedValue = myQuery.IDOrigin
        TXBIDDestination.Text = myQuery.IDDestination
        CBXDestination.SelectedValue = myQuery.IDDestination
        MTXBDate.Text = myQuery.ReceiptDate
        TXBReceiptNumber.Text = myQuery.ReceiptNumber
        TXBOriginNumber.Text = myQuery.OriginReceiptNumber
        TXBOriginDate.Text = myQuery.OriginReceiptDate
        TXBOriginWeight.Text = myQuery.OriginReceiptWeight
        TXBWarePrice.Text = myQuery.WarePrice
        TXBDiscount.Text = myQuery.DiscountPercent
        TXBWeightDrop.Text = myQuery.WeightDropPercent
        TXBTax.Text = myQuery.TaxPercent
        If myQuery.OperateTypeCode = True Then
            RBTImport.Checked = True
            RBTExport.Checked = False
        Else
            RBTImport.Checked = False
            RBTExport.Checked = True
        End If
        TXBRemark.Text = myQuery.ReceiptRemark
        TXBFirstWeight.Text = myQuery.FirstWeight
        TXBFirstDate.Text = myQuery.FirstWeightDate
        TXBFirstTime.Text = myQuery.FirstWeightTime
        TXBFirstTariff.Text = myQuery.FirstWeightTariff
        TXBSecondWeight.Text = myQuery.SecondWeight
        TXBSecondDate.Text = myQuery.SecondWeightDate
        TXBSecondTime.Text = myQuery.SecondWeightTime
        TXBSecondTariff.Text = myQuery.SecondWeightTariff
        TXBNetWeight.Text = myQuery.NetWeight
        ' WareEvaluated and the status code are kept outside the visible controls, so "Edit" mode
        ' can read them after loading.
        PrjVariant.WareEvaluated = myQuery.WareEvaluated
        ReceiptStatusCode = myQuery.ReceiptStatusCode
        ActionObject("Edit")
    End Sub

End Class
