' Builds and stores the SMS text for a weighing receipt, saves the receipt counter, and looks up
' earlier receipts by licence plate or unique code. The plate-entry timer calls CreatePelak, which
' writes the plate string into PrjVariant.Pelak. Once the plate or a typed code is complete, the
' plate fields are locked and both lookups run. CreatSMSRecord later slices that same stored plate
' string at fixed offsets, so its layout must stay in step with CreatePelak.
Imports System.Data.Objects
Imports TINYLib
Imports System.Threading
Imports CrystalDecisions.CrystalReports.Engine
Imports Telerik.WinControls
Partial Public Class UCReceiptOperation
    Inherits System.Windows.Forms.UserControl

#Region "SmsManagement"

    'CreatSMSRecord in Tbl_Sms for Sender
    Private Sub CreatSMSRecord()

        Dim Seller = CInt(CBXSeller.SelectedValue)
        Dim Buyer = CInt(CBXBuyer.SelectedValue)
        Dim Driver = CInt(CBXDriver.SelectedValue)
        Dim MySeller As Tbl_Person
        Dim MyBuyer As Tbl_Person
        Dim MyDriver As Tbl_Person
        ' One context serves the person lookups and every SMS insert below; each insert is saved
        ' separately right after it is made.
        Dim MyEntity As New BasculedbEntities(PrjVariant.EntityConnectionString)
        MySeller = MyEntity.Tbl_Person.Where(Function(x) x.ID = Seller).FirstOrDefault
        MyBuyer = MyEntity.Tbl_Person.Where(Function(x) x.ID = Buyer).FirstOrDefault
        MyDriver = MyEntity.Tbl_Person.Where(Function(x) x.ID = Driver).FirstOrDefault
        ' The count and the list use the same filter: every person with PersonTypeCode 4 and SMS
        ' enabled. Each of them gets a copy of the message, apart from the selected buyer.
        Dim CountofBuyerSms As Integer = MyEntity.Tbl_Person.Where(Function(x) x.PersonTypeCode = 4).Where(Function(y) y.PersonSmsEN = True).Count
        Dim ListOfBuyerSms As List(Of Tbl_Person) = MyEntity.Tbl_Person.Where(Function(x) x.PersonTypeCode = 4).Where(Function(y) y.PersonSmsEN = True).ToList

        Dim SmsText As String = ""
        If PrjVariant.SmsStartText <> "" Then SmsText = PrjVariant.SmsStartText & Environment.NewLine
        If PrjVariant.SmsReceiptNumber Then SmsText &= "قبض:" & TXBReceiptNumber.Text & Environment.NewLine
        If PrjVariant.SmsReceiptNumber Then SmsText &= "تاریخ:" & MTXBDate.Text & Environment.NewLine
        ' The offsets assume the 13-character layout from CreatePelak and reorder its parts for
        ' the message. For example, "12-345- X -67" becomes "345-12-X-67": the part at 7 is
        ' trimmed to drop the letter's padding.
        If PrjVariant.SmsLpNumber Then
            Dim LpNumberText As String = ""
            Dim TnumberL As String = PrjVariant.Pelak.Substring(3, 3)
            Dim LeftP As String = PrjVariant.Pelak.Substring(0, 2)
            Dim SixDigitPelak As String = PrjVariant.Pelak.Substring(7, 3).Trim()
            Dim IrIrLetter As String = PrjVariant.Pelak.Substring(11, 2)
            LpNumberText &= TnumberL
            LpNumberText &= "-"
            LpNumberText &= LeftP
            LpNumberText &= "-"
            LpNumberText &= SixDigitPelak
            LpNumberText &= "-"
            LpNumberText &= IrIrLetter
            SmsText &= "پلاک:" & LpNumberText & Environment.NewLine
        End If
        If PrjVariant.SmsWare Then SmsText &= "کالا:" & CBXWare.Text & Environment.NewLine
        If PrjVariant.Smseller Then SmsText &= "فروشنده:" & CBXSeller.Text & Environment.NewLine
        If PrjVariant.SmsBuyer Then SmsText &= "خریدار:" & CBXBuyer.Text & Environment.NewLine
        If PrjVariant.SmsDriver Then SmsText &= "راننده:" & CBXDriver.Text & Environment.NewLine
        If PrjVariant.SmsOrigin Then SmsText &= "مبدا:" & CBXOrigin.Text & Environment.NewLine
        If PrjVariant.SmsDestination Then SmsText &= "مقصد:" & CBXDestination.Text & Environment.NewLine
        If PrjVariant.SmsOpType Then SmsText &= "عملیات:" & ImpExpStatusName & Environment.NewLine
        If PrjVariant.SmsTruckType Then SmsText &= "خودرو:" & CBXTruckType.Text & Environment.NewLine
        If PrjVariant.SmsNetWeight Then SmsText &= "خالص:" & TXBNetWeight.Text & Environment.NewLine
        SmsText &= PrjVariant.SmsEndText

        ' If no section is switched on and both the start and end texts are empty, nothing is
        ' stored for anyone.
        If SmsText.Trim = "" Then Exit Sub

        If MySeller IsNot Nothing AndAlso MySeller.PersonSmsEN = True Then
            Try
                ' The last numeric argument is the part count, one per started block of 65
                ' characters. For example, 64 characters give 1, 65 give 2 and 130 give 3.
                MyEntity.Insert_Update_Tbl_SMS(0, MySeller.PersonName, MySeller.PersonMobile, tarikh.TarikhRuz, TimeString, SmsText.Trim, Len(SmsText.Trim) \ 65 + 1, Output)
                MyEntity.SaveChanges()
            Catch ex As Exception
                MessageBox.Show("خطا در ذخیره متن پیامک در بانک اطلاعات")
            End Try
        End If
        If MyBuyer IsNot Nothing AndAlso MyBuyer.PersonSmsEN = True Then
            Try
                MyEntity.Insert_Update_Tbl_SMS(0, MyBuyer.PersonName, MyBuyer.PersonMobile, tarikh.TarikhRuz.Trim, TimeString, SmsText.Trim, Len(SmsText.Trim) \ 65 + 1, Output)
                MyEntity.SaveChanges()
            Catch ex As Exception
                MessageBox.Show("خطا در ذخیره متن پیامک در بانک اطلاعات")
            End Try
        End If
        If MyDriver IsNot Nothing AndAlso MyDriver.PersonSmsEN = True Then
            Try
                MyEntity.Insert_Update_Tbl_SMS(0, MyDriver.PersonName, MyDriver.PersonMobile, tarikh.TarikhRuz.Trim, TimeString, SmsText.Trim, Len(SmsText.Trim) \ 65 + 1, Output)
                MyEntity.SaveChanges()
            Catch ex As Exception
                MessageBox.Show("خطا در ذخیره متن پیامک در بانک اطلاعات")
            End Try
        End If
        ' A failure inside this loop ends it, so people later in the list get no record. The
        ' seller, buyer and driver blocks above each catch their own errors, so one failure does
        ' not stop the next.
        If CountofBuyerSms > 0 Then
            Try
                For i As Integer = 0 To ListOfBuyerSms.Count - 1
                    MyEntity.Insert_Update_Tbl_SMS(0, ListOfBuyerSms(i).PersonName, ListOfBuyerSms(i).PersonMobile, tarikh.TarikhRuz.Trim, TimeString, SmsText.Trim, Len(SmsText.Trim) \ 65 + 1, Output)
                    MyEntity.SaveChanges()
                Next
            Catch ex As Exception
                MessageBox.Show("خطا در ذخیره متن پیامک در بانک اطلاعات")
            End Try
        End If

    End Sub
    
#End Region

#Region "To Save MaxinLeftReceiptNumber On Database "


    Private Function ReceiptNumberSave() As Boolean
        Dim MyEntity As New BasculedbEntities(PrjVariant.EntityConnectionString)
        ' Only the first settings row is used, and its ID identifies which row the counter update
        ' applies to.
        Dim MyconfigurRecord As Tbl_SoftwareSeting = MyEntity.Tbl_SoftwareSeting.FirstOrDefault
        Dim MyconfigurId As Byte = MyconfigurRecord.ID
        Try
            ' If the receipt number box holds text that CLng cannot convert, the error is caught
            ' and the same save-error message is shown.
            MyEntity.Update_ReceiptCounter_Tbl_SoftwareSeting(MyconfigurId, CLng(TXBReceiptNumber.Text.Trim), Output)
            MyEntity.SaveChanges()
        Catch ex As Exception
            MessageBox.Show("خطا در ذخیره شماره قبض")
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Switches the search mode to unique code. It stops the plate timer and locks the plate and
    ''' code fields so the search key cannot change, then runs both lookups with the trimmed code.
    ''' </summary>
    Private Sub BTXUniqeSearch_Click(sender As Object, e As EventArgs) Handles BTXUniqeSearch.Click
        If TXBUniqeCode.Text.Trim.Length = 0 Then Exit Sub
        BTXUniqeSearch.Enabled = False
        PrjVariant.UniqeCodeSign = True
        PrjVariant.UniqeCode = TXBUniqeCode.Text.Trim
        TimerCheckPelak.Enabled = False
        TXBLpNumber2left.Enabled = False
        CBXLpLetter.Enabled = False
        TXBLpNumber3.Enabled = False
        TXBLpnumber2Right.Enabled = False
        TXBUniqeCode.Enabled = False
        CheckFastReceipt("UniqeCode", TXBUniqeCode.Text.Trim)
        CheckReceipts("UniqeCode", TXBUniqeCode.Text.Trim)
        CBXWare.Focus()
    End Sub

    ''' <summary>
    ''' Polls the plate fields. When the built string reaches 13 characters, it switches to plate
    ''' mode, stops polling and locks the plate fields. It leaves the code box enabled but disables
    ''' its search button.
    ''' </summary>
    Private Sub TimerCheckPelak_Tick(sender As Object, e As EventArgs) Handles TimerCheckPelak.Tick
        CreatePelak()
        ' A one-character letter is padded to three characters, and a two-character letter gets a
        ' leading space. With two, three and two digits in the number boxes, the string is
        ' 2+1+3+1+3+1+2 = 13 characters.
        If Len(PrjVariant.Pelak.Trim) = 13 Then
            BTXUniqeSearch.Enabled = False
            PrjVariant.UniqeCodeSign = False
            TimerCheckPelak.Enabled = False
            TXBLpNumber2left.Enabled = False
            CBXLpLetter.Enabled = False
            TXBLpNumber3.Enabled = False
            TXBLpnumber2Right.Enabled = False
            TXBUniqeCode.Enabled = True
            CheckFastReceipt("Pelak", PrjVariant.Pelak)
            CheckReceipts("Pelak", PrjVariant.Pelak)
        End If
    End Sub
    Private Sub CreatePelak()
        If CBXLpLetter.Text.Length = 1 Then
            TPelak = " " & CBXLpLetter.Text & " "
        ElseIf CBXLpLetter.Text.Length = 2 Then
            TPelak = " " & CBXLpLetter.Text
        Else
            TPelak = CBXLpLetter.Text
        End If
        ' Order is right pair, three digits, padded letter, left pair. CreatSMSRecord reads these
        ' parts back by position.
        TPelak = TXBLpnumber2Right.Text & "-" & TXBLpNumber3.Text & "-" & TPelak & "-" & TXBLpNumber2left.Text
        PrjVariant.Pelak = TPelak
    End Sub
    Dim TPelak As String

    ''' <summary>
    ''' Any stored row matching the search key enables the fast-receipt button; no match disables
    ''' it. Plate search compares against LPNumber, so the stored plate has to use the same
    ''' formatted string as CreatePelak.
    ''' </summary>
    Private Sub CheckFastReceipt(SerchType As String, InputString As String)

        Dim Cnt As Integer = 0
        Dim MyEntity As New BasculedbEntities(PrjVariant.EntityConnectionString)
        If SerchType = "UniqeCode" Then
            Cnt = MyEntity.Tbl_FastReceipt.Where(Function(x) x.UniqueCode = InputString).Count
        Else
            Cnt = MyEntity.Tbl_FastReceipt.Where(Function(x) x.LPNumber = InputString).Count
        End If

        If Cnt = 0 Then
            BTXFastReceipt.Enabled = False
            Exit Sub
        Else
            BTXFastReceipt.Enabled = True
        End If
    End Sub

End Class
