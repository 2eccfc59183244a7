' Switches the receipt control between its New, Edit, Save and Cancel modes. ActionObject is the
' single entry point: each mode sets which buttons and fields are enabled and resets or keeps
' field values. For New and Edit it then calls ExecuteUserAccessInNew or ExecuteUserAccessInEdit,
' which narrow that broad enabling by the user's permission flags, and those calls must come after
' the blanket settings or they would be overwritten. Shared key handlers filter numeric input and
' turn Enter into focus moves, and the plate boxes advance focus on their own. CreateReceiptNumber
' supplies the next receipt number when New starts.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Data.Entity

Partial Public Class UCReceiptOperation
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Used only by New, to fill the receipt date box through TarikhRuz.
    ''' </summary>
    Dim tarikh As New TarikhShamsi
    ''' <summary>
    ''' Set to zero at the end of New; Edit, Save and Cancel leave it untouched, so after Edit it
    ''' keeps whatever value the loaded record gave it.
    ''' </summary>
    Dim CurID As Long
    ''' <summary>
    ''' New sets this to False, together with checking the export radio button and setting the
    ''' export status name, so the three stay in step.
    ''' </summary>
    Dim ImpStatus As Boolean
    Dim ImpExpStatusName As String
    ''' <summary>
    ''' A Byte, so it holds 0 to 255; New resets it to 0 and the other modes leave it as it is.
    ''' </summary>
    Dim ReceiptStatusCode As Byte

    ''' <summary>
    ''' These are declared WithEvents so that Handles clauses in this class can bind to their
    ''' events; TimerCheckPelak is switched on by Save and Cancel, when the control returns to
    ''' waiting for a plate.
    ''' </summary>
    Friend WithEvents ErrorMessage As System.Windows.Forms.ErrorProvider
    Friend WithEvents BTXSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TXBFirstTariff As System.Windows.Forms.TextBox
    Friend WithEvents TXBSecondTariff As System.Windows.Forms.TextBox
    Friend WithEvents TXBFTotalTariff As System.Windows.Forms.TextBox
    Friend WithEvents BTXFirstPic As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXSecondPic As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TXBOriginDate As System.Windows.Forms.TextBox
    Friend WithEvents TimerCheckPelak As System.Windows.Forms.Timer
    Friend WithEvents BTXReadSecondWeight As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXReadFirstWeight As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXNewReceipt As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXFastReceipt As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXUniqeSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXNewReceiptNumber As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' Called from ActionObject("New") after every field has been enabled. Both read-weight buttons
    ''' stay on either way; only the typed weight, date and time boxes depend on the manual-entry
    ''' flag, so without it weights can come only from the read buttons.
    ''' </summary>
    Private Sub ExecuteUserAccessInNew()
        If UserEnterManualWeight = True Then
            BTXReadFirstWeight.Enabled = True
            TXBFirstWeight.Enabled = True
            TXBFirstDate.Enabled = True
            TXBFirstTime.Enabled = True

            BTXReadSecondWeight.Enabled = True
            TXBSecondWeight.Enabled = True
            TXBSecondDate.Enabled = True
            TXBSecondTime.Enabled = True
        Else
            BTXReadFirstWeight.Enabled = True
            TXBFirstWeight.Enabled = False
            TXBFirstDate.Enabled = False
            TXBFirstTime.Enabled = False

            BTXReadSecondWeight.Enabled = True
            TXBSecondWeight.Enabled = False
            TXBSecondDate.Enabled = False
            TXBSecondTime.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Called from ActionObject("Edit") after every field has been enabled, and it turns groups
    ''' back off by permission flag. The blocks run in order and later ones win: the manual-weight
    ''' block at the end re-enables all weight fields even if the first- and second-weight blocks
    ''' disabled them.
    ''' </summary>
    Private Sub ExecuteUserAccessInEdit()
        ' Covers the four plate parts: two digits, letter, three digits and two digits.
        If UserEditLPNumber = False Then
            TXBLpNumber2left.Enabled = False
            CBXLpLetter.Enabled = False
            TXBLpNumber3.Enabled = False
            TXBLpnumber2Right.Enabled = False

        Else
            TXBLpNumber2left.Enabled = True
            CBXLpLetter.Enabled = True
            TXBLpNumber3.Enabled = True
            TXBLpnumber2Right.Enabled = True

        End If
        If UserEditDateReceiptNumber = False Then

            MTXBDate.Enabled = False
            TXBReceiptNumber.Enabled = False
        Else
            MTXBDate.Enabled = True
            TXBReceiptNumber.Enabled = True

        End If
        ' One flag governs all general receipt data: parties, ids, add buttons, origin document,
        ' prices, import/export choice, remark and both tariffs.
        If UserEditRecordGeneralData = False Then
            TXBUniqeCode.Enabled = False

            CBXWare.Enabled = False
            CBXSeller.Enabled = False
            CBXBuyer.Enabled = False
            CBXDriver.Enabled = False
            CBXTruckType.Enabled = False
            CBXOrigin.Enabled = False
            CBXDestination.Enabled = False

            TXBIDWare.Enabled = False
            TXBIDSeller.Enabled = False
            TXBIDBuyer.Enabled = False
            TXBIDDriver.Enabled = False
            TXBIDTruckType.Enabled = False
            TXBIDOrigin.Enabled = False
            TXBIDDestination.Enabled = False

            BTXAddWare.Enabled = False
            BTXAddSeller.Enabled = False
            BTXAddBuyer.Enabled = False
            BTXAddDriver.Enabled = False
            BTXAddTruckType.Enabled = False
            BTXAddOrigin.Enabled = False
            BTXAddDestination.Enabled = False


            TXBOriginNumber.Enabled = False
            TXBOriginDate.Enabled = False

            TXBOriginWeight.Enabled = False
            TXBWarePrice.Enabled = False
            TXBDiscount.Enabled = False
            TXBWeightDrop.Enabled = False
            TXBTax.Enabled = False

            RBTImport.Enabled = False
            RBTExport.Enabled = False

            TXBRemark.Enabled = False

            TXBFirstTariff.Enabled = False
            TXBSecondTariff.Enabled = False

        Else
            TXBUniqeCode.Enabled = True

            CBXWare.Enabled = True
            CBXSeller.Enabled = True
            CBXBuyer.Enabled = True
            CBXDriver.Enabled = True
            CBXTruckType.Enabled = True
            CBXOrigin.Enabled = True
            CBXDestination.Enabled = True

            TXBIDWare.Enabled = True
            TXBIDSeller.Enabled = True
            TXBIDBuyer.Enabled = True
            TXBIDDriver.Enabled = True
            TXBIDTruckType.Enabled = True
            TXBIDOrigin.Enabled = True
            TXBIDDestination.Enabled = True


            BTXAddWare.Enabled = True
            BTXAddSeller.Enabled = True
            BTXAddBuyer.Enabled = True
            BTXAddDriver.Enabled = True
            BTXAddTruckType.Enabled = True
            BTXAddOrigin.Enabled = True
            BTXAddDestination.Enabled = True

            TXBOriginNumber.Enabled = True
            TXBOriginDate.Enabled = True

            TXBOriginWeight.Enabled = True
            TXBWarePrice.Enabled = True
            TXBDiscount.Enabled = True
            TXBWeightDrop.Enabled = True
            TXBTax.Enabled = True

            RBTImport.Enabled = True
            RBTExport.Enabled = True

            TXBRemark.Enabled = True

            TXBFirstTariff.Enabled = True
            TXBSecondTariff.Enabled = True

        End If

        ' Both branches disable the first weight, date and time boxes; the flag decides only
        ' whether the read button can re-read the first weight.
        If UserEditFirtstWeight = False Then

            BTXReadFirstWeight.Enabled = False

            TXBFirstWeight.Enabled = False
            TXBFirstDate.Enabled = False

            TXBFirstTime.Enabled = False
        Else

            BTXReadFirstWeight.Enabled = True

            TXBFirstWeight.Enabled = False
            TXBFirstDate.Enabled = False

            TXBFirstTime.Enabled = False
        End If

        ' Val returns 0 for "0", an empty box or text that is not a number, so a receipt with no
        ' second weight yet can always get one. Example: text "0" with no permission gives True
        ' and the button is enabled; text "12500" with no permission gives False and the button is
        ' disabled.
        If UserEditSecondWeight = True Or Val(TXBSecondWeight.Text) = 0 Then


            BTXReadSecondWeight.Enabled = True


            TXBSecondWeight.Enabled = False
            TXBSecondDate.Enabled = False


            TXBSecondTime.Enabled = False
        Else

            BTXReadSecondWeight.Enabled = False

            TXBSecondWeight.Enabled = False
            TXBSecondDate.Enabled = False

            TXBSecondTime.Enabled = False

        End If

        ' Runs last so that manual entry overrides both weight blocks above; there is no Else, so
        ' without the flag their settings stand.
        If UserEnterManualWeight = True Then
            BTXReadFirstWeight.Enabled = True
            TXBFirstWeight.Enabled = True
            TXBFirstDate.Enabled = True
            TXBFirstTime.Enabled = True

            BTXReadSecondWeight.Enabled = True
            TXBSecondWeight.Enabled = True
            TXBSecondDate.Enabled = True
            TXBSecondTime.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' One handler serves 18 numeric boxes: the plate digit parts, the seven id boxes, receipt
    ''' number, prices, weights and tax.
    ''' </summary>
    Private Sub TXBLpNumber2left_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TXBLpnumber2Right.KeyPress, TXBLpNumber3.KeyPress, TXBLpNumber2left.KeyPress, TXBIDWare.KeyPress, TXBIDSeller.KeyPress, TXBIDBuyer.KeyPress, TXBIDDriver.KeyPress, TXBIDTruckType.KeyPress, TXBIDOrigin.KeyPress, TXBIDDestination.KeyPress, TXBReceiptNumber.KeyPress, TXBWarePrice.KeyPress, TXBWeightDrop.KeyPress, TXBOriginWeight.KeyPress, TXBDiscount.KeyPress, TXBTax.KeyPress, TXBFirstWeight.KeyPress, TXBSecondWeight.KeyPress

        ' Only digits, Backspace and the period (46) get through; every other key, including
        ' Enter, is swallowed. A minus sign is blocked, so negative values cannot be typed.
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = Convert.ToChar(Keys.Back) And Not e.KeyChar = Convert.ToChar(46) Then
            e.Handled = True
        End If
        ' Enter fails the numeric test above and is already swallowed, so it never reaches the
        ' box; the Tab sent here then moves focus to the next control.
        If e.KeyChar = ChrW(Keys.Return) Then
            SendKeys.Send("{Tab}")
        End If

    End Sub

    ''' <summary>
    ''' One handler serves 13 text boxes, combo boxes and radio buttons; keys other than Enter pass
    ''' through unfiltered. sender.name is resolved late-bound, which compiles only with Option
    ''' Strict Off.
    ''' </summary>
    Private Sub CBXLpLetter_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CBXLpLetter.KeyPress, TXBUniqeCode.KeyPress, CBXWare.KeyPress, CBXSeller.KeyPress, CBXBuyer.KeyPress, CBXDriver.KeyPress, CBXTruckType.KeyPress, CBXOrigin.KeyPress, CBXDestination.KeyPress, TXBRemark.KeyPress, TXBOriginNumber.KeyPress, RBTImport.KeyPress, RBTExport.KeyPress

        If e.KeyChar = Chr(Keys.Enter) Then
            ' Enter in the unique-code box jumps straight to the ware combo rather than following
            ' the tab order; the event is marked handled in both branches so the Enter key itself
            ' goes no further.
            If sender.name = "TXBUniqeCode" Then
                CBXWare.Focus()
                e.Handled = True
            Else
                SendKeys.Send("{Tab}")
                e.Handled = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Plate entry advances on its own: two characters here move to the letter combo, a selected
    ''' letter moves to the three-digit box, and three characters there move to the right-hand box.
    ''' The test is for an exact length, so pasting three characters here does not advance.
    ''' </summary>
    Private Sub TXBLpNumber2left_TextChanged(sender As Object, e As EventArgs) Handles TXBLpNumber2left.TextChanged
        If TXBLpNumber2left.Text.Length = 2 Then
            ' The input language is switched just before focus reaches the letter combo, which
            ' follows.
            EnglishtoFarsiLanguageSwitch()
            CBXLpLetter.Focus()
        End If

    End Sub

    Private Sub CBXLpLetter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBXLpLetter.SelectedIndexChanged
        ' Save and Cancel set SelectedIndex to -1 to clear the letter, which also raises this
        ' event; the guard keeps focus from jumping to the three-digit box during that reset.
        If CBXLpLetter.SelectedIndex <> -1 Then
            TXBLpNumber3.Focus()
        End If

    End Sub

    Private Sub TXBLpNumber3_TextChanged(sender As Object, e As EventArgs) Handles TXBLpNumber3.TextChanged
        If TXBLpNumber3.Text.Length = 3 Then

            TXBLpnumber2Right.Focus()
        End If
    End Sub

    Private Sub TXBLpnumber2Right_TextChanged(sender As Object, e As EventArgs) Handles TXBLpnumber2Right.TextChanged

    End Sub

    ''' <summary>
    ''' ActionName must be one of "New", "Edit", "Save" or "Cancel"; any other string matches no
    ''' case and changes nothing. The string compare is case-sensitive.
    ''' </summary>
    Private Sub ActionObject(ActionName As String)

        Select Case ActionName
            ' New enables data entry and sets defaults but never sets Enabled on the plate parts,
            ' the unique-code box or BTXFastReceipt, so they keep their state from the previous
            ' mode.
            Case "New"
                BTXDelete.Enabled = False
                BTXSave.Enabled = True

                BTXSearch.Enabled = False
                BTXUniqeSearch.Enabled = False

                BTXNewReceiptNumber.Visible = False


                CBXWare.Enabled = True
                CBXSeller.Enabled = True
                CBXBuyer.Enabled = True
                CBXDriver.Enabled = True
                CBXTruckType.Enabled = True
                CBXOrigin.Enabled = True
                CBXDestination.Enabled = True

                TXBIDWare.Enabled = True
                TXBIDSeller.Enabled = True
                TXBIDBuyer.Enabled = True
                TXBIDDriver.Enabled = True
                TXBIDTruckType.Enabled = True
                TXBIDOrigin.Enabled = True
                TXBIDDestination.Enabled = True

                MTXBDate.Enabled = True
                TXBReceiptNumber.Enabled = True

                TXBOriginNumber.Enabled = True
                TXBOriginDate.Enabled = True

                TXBOriginWeight.Enabled = True
                TXBWarePrice.Enabled = True
                TXBDiscount.Enabled = True
                TXBWeightDrop.Enabled = True
                TXBTax.Enabled = True

                RBTImport.Enabled = True
                RBTExport.Enabled = True

                TXBRemark.Enabled = True


                TXBFirstWeight.Enabled = True
                TXBFirstDate.Enabled = True
                TXBFirstTime.Enabled = True
                TXBFirstTariff.Enabled = True

                TXBSecondWeight.Enabled = True
                TXBSecondDate.Enabled = True
                TXBSecondTime.Enabled = True
                TXBSecondTariff.Enabled = True

                TXBNetWeight.Enabled = True

                TXBFTotalTariff.Enabled = True

                BTXNewReceipt.Enabled = False

                BTXAddWare.Enabled = True
                BTXAddSeller.Enabled = True
                BTXAddBuyer.Enabled = True
                BTXAddDriver.Enabled = True
                BTXAddTruckType.Enabled = True
                BTXAddOrigin.Enabled = True
                BTXAddDestination.Enabled = True


                BTXFirstPic.Enabled = True
                BTXSecondPic.Enabled = True

                BTXReadFirstWeight.Enabled = True
                BTXReadSecondWeight.Enabled = True

                ' Combos get "-" as a visible placeholder, while Cancel clears them to an empty
                ' string.
                CBXWare.Text = "-"
                CBXSeller.Text = "-"
                CBXBuyer.Text = "-"
                CBXDriver.Text = "-"
                CBXTruckType.Text = "-"
                CBXOrigin.Text = "-"
                CBXDestination.Text = "-"

                TXBIDWare.Text = ""
                TXBIDSeller.Text = ""
                TXBIDBuyer.Text = ""
                TXBIDDriver.Text = ""
                TXBIDTruckType.Text = ""
                TXBIDOrigin.Text = ""
                TXBIDDestination.Text = ""

                MTXBDate.Text = ""
                TXBReceiptNumber.Text = ""

                TXBOriginNumber.Text = ""
                TXBOriginDate.Text = ""

                TXBOriginWeight.Text = ""
                TXBWarePrice.Text = ""
                TXBDiscount.Text = ""
                TXBWeightDrop.Text = ""
                TXBTax.Text = ""

                TXBRemark.Text = ""

                ' Weight boxes start at "0" rather than empty, so Val-based checks such as the
                ' second-weight rule in ExecuteUserAccessInEdit see zero.
                TXBFirstWeight.Text = "0"
                TXBFirstDate.Text = ""
                TXBFirstTime.Text = ""
                TXBFirstTariff.Text = ""

                TXBSecondWeight.Text = "0"
                TXBSecondDate.Text = ""
                TXBSecondTime.Text = ""
                TXBSecondTariff.Text = ""

                TXBNetWeight.Text = "0"

                TXBFTotalTariff.Text = ""

                ' Focus goes to the unique-code box first; Enter there then jumps to the ware
                ' combo.
                TXBUniqeCode.Focus()
                ErrorMessage.Clear()

                ' Overwrites the date cleared a few lines above with the value from tarikh.
                MTXBDate.Text = tarikh.TarikhRuz()

                ' The Long from CreateReceiptNumber is converted to text implicitly; for a stored
                ' counter of 41 the box shows 42.
                TXBReceiptNumber.Text = CreateReceiptNumber()

                ' Export is the default for a new receipt, and the status name and ImpStatus are
                ' set to match it.
                RBTExport.Checked = True
                ImpExpStatusName = "صادره"
                ImpStatus = False

                WareEvaluated = False

                ' Must run after the blanket enabling above, because it turns the typed weight
                ' fields back off when manual entry is not allowed.
                ExecuteUserAccessInNew()

                ' Runs after the permission step, so any enabling it changes takes precedence over
                ' ExecuteUserAccessInNew.
                If SoftPlan = "Baplan" Then
                    ExecuteSoftplanAccess()
                End If

                loadCurrentSoftwareseting()

                CurID = 0
                ReceiptStatusCode = 0

            ' Edit keeps every field value already on screen and only unlocks controls, so a
            ' loaded receipt can be changed. Delete is enabled here but not in New.
            Case "Edit"

                BTXDelete.Enabled = True
                BTXSave.Enabled = True

                BTXSearch.Enabled = False
                BTXUniqeSearch.Enabled = False

                BTXNewReceiptNumber.Visible = False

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

                TXBIDWare.Enabled = True
                TXBIDSeller.Enabled = True
                TXBIDBuyer.Enabled = True
                TXBIDDriver.Enabled = True
                TXBIDTruckType.Enabled = True
                TXBIDOrigin.Enabled = True
                TXBIDDestination.Enabled = True

                MTXBDate.Enabled = True
                TXBReceiptNumber.Enabled = True


                TXBOriginNumber.Enabled = True
                TXBOriginDate.Enabled = True
                TXBOriginWeight.Enabled = True
                TXBWarePrice.Enabled = True
                TXBDiscount.Enabled = True
                TXBWeightDrop.Enabled = True
                TXBTax.Enabled = True

                RBTImport.Enabled = True
                RBTExport.Enabled = True

                TXBRemark.Enabled = True


                TXBFirstWeight.Enabled = True
                TXBFirstDate.Enabled = True
                TXBFirstTime.Enabled = True
                TXBFirstTariff.Enabled = True

                TXBSecondWeight.Enabled = True
                TXBSecondDate.Enabled = True
                TXBSecondTime.Enabled = True
                TXBSecondTariff.Enabled = True

                TXBNetWeight.Enabled = True

                TXBFTotalTariff.Enabled = True

                BTXFastReceipt.Enabled = False
                BTXNewReceipt.Enabled = True

                BTXAddWare.Enabled = True
                BTXAddSeller.Enabled = True
                BTXAddBuyer.Enabled = True
                BTXAddDriver.Enabled = True
                BTXAddTruckType.Enabled = True
                BTXAddOrigin.Enabled = True
                BTXAddDestination.Enabled = True

                BTXFirstPic.Enabled = True
                BTXSecondPic.Enabled = True

                BTXReadFirstWeight.Enabled = True
                BTXReadSecondWeight.Enabled = True

                ' Narrows the full enabling above by the user's edit permissions, so it must come
                ' after it.
                ExecuteUserAccessInEdit()

                If SoftPlan = "Baplan" Then
                    ExecuteSoftplanAccess()

                End If
                ErrorMessage.Clear()

                loadCurrentSoftwareseting()


            ' Save locks every data field but leaves their values on screen; it clears only the
            ' plate and the unique code, focuses the first plate box and restarts TimerCheckPelak
            ' to wait for the next vehicle.
            Case "Save"

                BTXDelete.Enabled = False
                BTXSave.Enabled = False

                BTXSearch.Enabled = True
                BTXUniqeSearch.Enabled = True

                BTXNewReceiptNumber.Visible = False

                TXBLpNumber2left.Enabled = True
                CBXLpLetter.Enabled = True
                TXBLpNumber3.Enabled = True
                TXBLpnumber2Right.Enabled = True


                TXBUniqeCode.Enabled = True

                CBXWare.Enabled = False
                CBXSeller.Enabled = False
                CBXBuyer.Enabled = False
                CBXDriver.Enabled = False
                CBXTruckType.Enabled = False
                CBXOrigin.Enabled = False
                CBXDestination.Enabled = False

                TXBIDWare.Enabled = False
                TXBIDSeller.Enabled = False
                TXBIDBuyer.Enabled = False
                TXBIDDriver.Enabled = False
                TXBIDTruckType.Enabled = False
                TXBIDOrigin.Enabled = False
                TXBIDDestination.Enabled = False

                MTXBDate.Enabled = False
                TXBReceiptNumber.Enabled = False

                TXBOriginNumber.Enabled = False
                TXBOriginDate.Enabled = False

                TXBOriginWeight.Enabled = False
                TXBWarePrice.Enabled = False
                TXBDiscount.Enabled = False
                TXBWeightDrop.Enabled = False
                TXBTax.Enabled = False

                RBTImport.Enabled = False
                RBTExport.Enabled = False

                TXBRemark.Enabled = False


                TXBFirstWeight.Enabled = False
                TXBFirstDate.Enabled = False
                TXBFirstTime.Enabled = False
                TXBFirstTariff.Enabled = False

                TXBSecondWeight.Enabled = False
                TXBSecondDate.Enabled = False
                TXBSecondTime.Enabled = False
                TXBSecondTariff.Enabled = False

                TXBNetWeight.Enabled = False

                TXBFTotalTariff.Enabled = False

                BTXFastReceipt.Enabled = False
                BTXNewReceipt.Enabled = False

                BTXAddWare.Enabled = False
                BTXAddSeller.Enabled = False
                BTXAddBuyer.Enabled = False
                BTXAddDriver.Enabled = False
                BTXAddTruckType.Enabled = False
                BTXAddOrigin.Enabled = False
                BTXAddDestination.Enabled = False


                BTXFirstPic.Enabled = False
                BTXSecondPic.Enabled = False

                BTXReadFirstWeight.Enabled = False
                BTXReadSecondWeight.Enabled = False

                ' Clearing this text raises TextChanged with length 0, so no auto-advance happens;
                ' the same holds for SelectedIndex -1 on the next line because of the guard in
                ' CBXLpLetter_SelectedIndexChanged.
                TXBLpNumber2left.Text = ""
                CBXLpLetter.SelectedIndex = -1
                TXBLpNumber3.Text = ""
                TXBLpnumber2Right.Text = ""

                TXBUniqeCode.Text = ""
                TXBLpNumber2left.Focus()
                TimerCheckPelak.Enabled = True
                ErrorMessage.Clear()

            ' Cancel locks the same controls as Save and also clears every field, resetting
            ' weights to "0" and combos to an empty string, so nothing from the abandoned receipt
            ' stays on screen.
            Case "Cancel"
                BTXDelete.Enabled = False
                BTXSave.Enabled = False

                BTXSearch.Enabled = True
                BTXUniqeSearch.Enabled = True

                BTXNewReceiptNumber.Visible = False

                TXBLpNumber2left.Enabled = True
                CBXLpLetter.Enabled = True
                TXBLpNumber3.Enabled = True
                TXBLpnumber2Right.Enabled = True


                TXBUniqeCode.Enabled = True

                CBXWare.Enabled = False
                CBXSeller.Enabled = False
                CBXBuyer.Enabled = False
                CBXDriver.Enabled = False
                CBXTruckType.Enabled = False
                CBXOrigin.Enabled = False
                CBXDestination.Enabled = False

                TXBIDWare.Enabled = False
                TXBIDSeller.Enabled = False
                TXBIDBuyer.Enabled = False
                TXBIDDriver.Enabled = False
                TXBIDTruckType.Enabled = False
                TXBIDOrigin.Enabled = False
                TXBIDDestination.Enabled = False

                MTXBDate.Enabled = False
                TXBReceiptNumber.Enabled = False

                TXBOriginNumber.Enabled = False
                TXBOriginDate.Enabled = False

                TXBOriginWeight.Enabled = False
                TXBWarePrice.Enabled = False
                TXBDiscount.Enabled = False
                TXBWeightDrop.Enabled = False
                TXBTax.Enabled = False

                RBTImport.Enabled = False
                RBTExport.Enabled = False

                TXBRemark.Enabled = False


                TXBFirstWeight.Enabled = False
                TXBFirstDate.Enabled = False
                TXBFirstTime.Enabled = False
                TXBFirstTariff.Enabled = False

                TXBSecondWeight.Enabled = False
                TXBSecondDate.Enabled = False
                TXBSecondTime.Enabled = False
                TXBSecondTariff.Enabled = False
                TXBNetWeight.Enabled = False
                TXBFTotalTariff.Enabled = False

                BTXFastReceipt.Enabled = False
                BTXNewReceipt.Enabled = False

                BTXAddWare.Enabled = False
                BTXAddSeller.Enabled = False
                BTXAddBuyer.Enabled = False
                BTXAddDriver.Enabled = False
                BTXAddTruckType.Enabled = False
                BTXAddOrigin.Enabled = False
                BTXAddDestination.Enabled = False


                BTXFirstPic.Enabled = False
                BTXSecondPic.Enabled = False

                BTXReadFirstWeight.Enabled = False
                BTXReadSecondWeight.Enabled = False

                TXBLpNumber2left.Text = ""
                CBXLpLetter.SelectedIndex = -1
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

                TXBIDWare.Text = ""
                TXBIDSeller.Text = ""
                TXBIDBuyer.Text = ""
                TXBIDDriver.Text = ""
                TXBIDTruckType.Text = ""
                TXBIDOrigin.Text = ""
                TXBIDDestination.Text = ""

                MTXBDate.Text = ""
                TXBReceiptNumber.Text = ""

                TXBOriginNumber.Text = ""
                TXBOriginDate.Text = ""

                TXBOriginWeight.Text = ""
                TXBWarePrice.Text = ""
                TXBDiscount.Text = ""
                TXBWeightDrop.Text = ""
                TXBTax.Text = ""

                TXBRemark.Text = ""

                TXBFirstWeight.Text = "0"
                TXBFirstDate.Text = ""
                TXBFirstTime.Text = ""
                TXBFirstTariff.Text = ""

                TXBSecondWeight.Text = "0"
                TXBSecondDate.Text = ""
                TXBSecondTime.Text = ""
                TXBSecondTariff.Text = ""

                TXBNetWeight.Text = "0"
                TXBFTotalTariff.Text = ""

                ' Here the timer is started before focus moves, the reverse of the order used in
                ' Save.
                TimerCheckPelak.Enabled = True
                TXBLpNumber2left.Focus()
                ErrorMessage.Clear()


        End Select

    End Sub

    ''' <summary>
    ''' Reads ReceiptCounter from the first row of the settings table and returns one more than it.
    ''' Example: a stored counter of 41 returns 42. Only a read happens here; the stored counter is
    ''' left unchanged, so calling this twice without another step changing it returns the same
    ''' number.
    ''' </summary>
    Private Function CreateReceiptNumber() As Long

        Dim st As Tbl_SoftwareSeting
        ' The context is created with EntityConnectionString and disposed when the Using block
        ' ends, including on the Return inside it.
        Using db As New BasculedbEntities(EntityConnectionString)

            st = db.Tbl_SoftwareSeting.FirstOrDefault()

            Dim I As Long = CType(st.ReceiptCounter, Long)


            Return I + 1

        End Using


    End Function

End Class
