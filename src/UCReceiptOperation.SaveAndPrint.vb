' Validates the receipt form, computes weight and price totals, saves the receipt through a single
' insert-or-update stored procedure call, and can then print it with Crystal Reports.
' BTXSave_Click runs Checkdata and then MathCalculation, which fills the class-level Long fields.
' Those fields are passed with the form values to Insert_Update_Tbl_ReceiptData. The ID that comes
' back in Output selects the row that ReportListGHabzeSandogh prints. ReceiptStatusCode carries
' the previous status into each save.
Imports System.Data.Objects.DataClasses
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.Data
Imports Telerik.WinControls
Imports System.Linq
Imports System.Data.Objects
Imports System.IO
Partial Public Class UCReceiptOperation
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shared output parameter that receives the saved row's ID from the stored procedure. It
    ''' starts at 0.
    ''' </summary>
    Dim Output As New ObjectParameter("RetID", 0)

    Dim ReceiptStatusName As String
    Dim FirstWeightEnterTypeName, SecondWeightEnterTypeName As String
    Dim FirstWeightManualEnter, SecondWeightManualEnter As Boolean
    ''' <summary>
    ''' Set only by MathCalculation. The Double results from Val are narrowed to Long on assignment,
    ''' so fractions are rounded to whole numbers.
    ''' </summary>
    Dim Tax, Discount, FinalWeight, NetPrice, FinalPrice, WeightDrop As Long

    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        Dim db As BasculedbEntities
        Dim dt As DataTable
        Dim sendSms As Boolean = False
        dt = New DataTable
        ' Saving is refused while the hardware lock flag is not set.
        If PrjVariant.Owzan = False Then
            MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
            Exit Sub
        End If
        db = New BasculedbEntities(PrjVariant.EntityConnectionString)
        ' Checkdata marks every invalid field before it returns False, so nothing is written while
        ' any check fails.
        If Checkdata() = False Then
            Exit Sub
        End If
        CreatePelak()
        ' Must run before the save, because the procedure call reads the fields this fills.
        MathCalculation()
        ' Checkdata already requires a first weight, so the second weight decides the status: a
        ' receipt with only one weighing is saved as incomplete (0).
        If Val(TXBFirstWeight.Text) > 0 And Val(TXBSecondWeight.Text) > 0 Then
            ' ReceiptStatusCode still holds the previous status here, so the SMS record is marked to
            ' be made only when a receipt first becomes complete; this test must stay before the
            ' status is reassigned.
            If ReceiptStatusCode = 0 And PrjVariant.SmsendEn = True Then
                sendSms = True
            End If
            ReceiptStatusCode = 1
            ReceiptStatusName = "کامل شده"
        Else
            ReceiptStatusCode = 0
            ReceiptStatusName = "ناقص"
        End If

        Try
            ' A CurID of 0 means a new receipt, and only then is ReceiptNumberSave called.
            If CurID = 0 Then
                ReceiptNumberSave()
            End If

            ' One call covers both insert and update, keyed by CurID. Each computed amount is
            ' passed next to the raw percentage typed by the user.
            db.Insert_Update_Tbl_ReceiptData(CurID, TXBReceiptNumber.Text.Trim, MTXBDate.Text, PrjVariant.Pelak.Trim, TXBUniqeCode.Text.Trim, CBXWare.SelectedValue, CBXSeller.SelectedValue, CBXBuyer.SelectedValue, CBXDriver.SelectedValue, CBXTruckType.SelectedValue, CBXOrigin.SelectedValue, CBXDestination.SelectedValue, TXBOriginDate.Text, TXBOriginNumber.Text, Val(TXBOriginWeight.Text), Val(TXBWarePrice.Text), WeightDrop, Val(TXBWeightDrop.Text), Tax, Val(TXBTax.Text), Discount, Val(TXBDiscount.Text), Val(TXBFirstWeight.Text), TXBFirstDate.Text, TXBFirstTime.Text, Val(TXBFirstTariff.Text), FirstWeightEnterTypeName, Val(TXBSecondWeight.Text), TXBSecondDate.Text, TXBSecondTime.Text, Val(TXBSecondTariff.Text), SecondWeightEnterTypeName, Val(TXBFTotalTariff.Text), Val(TXBNetWeight.Text), FinalWeight, NetPrice, FinalPrice, ImpStatus, ImpExpStatusName, TXBRemark.Text, ReceiptStatusCode, ReceiptStatusName, PrjVariant.CurUserID, PrjVariant.CurUserName, PrjVariant.WareEvaluated, Output)
            db.SaveChanges()
            ' The SMS inserts below reuse Output, so the receipt's own ID is kept first.
            Dim SavedID As Long = Convert.ToInt64(Output.Value)
            If sendSms = True Then
                CreatSMSRecord()
            End If

            ' Printing is offered only after the save succeeded, and it is filtered on SavedID.
            If MessageBox.Show("اطلاعات بدرستی ثبت شد آیا مایل به چاپ قبض هستید", "توجه", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                WaitingForm.Show()
                ReportListGHabzeSandogh(SavedID, PrjVariant.CurReceiptFormat, PrjVariant.ReceiptDirectPrint)
                WaitingForm.Close()

            End If
            ActionObject("Save")

        Catch ex As Exception
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " & Environment.NewLine & ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Loads the .rpt named by ReportName from the reports folder under the startup path. If the
    ''' file is missing or fails to load, it returns without showing anything.
    ''' </summary>
    Friend Sub ReportListGHabzeSandogh(ByVal id As Long, ByVal ReportName As String, ByVal directprint As Boolean)
        Dim ds As New DataSet
        Dim rpt As New ReportDocument
        Dim rptfrm As ReportForm
        Dim sqlconnectin As New SqlConnection
        Dim loadshode As Boolean = False
        Dim ReportPath As String = Application.StartupPath.Trim & "\reports\" & ReportName & ".rpt"


        If File.Exists(Application.StartupPath.Trim & "\\reports\\" & ReportName & ".rpt") Then

            Try
                rpt.Load(Application.StartupPath.Trim & "\\reports\\" & ReportName & ".rpt")
                loadshode = True
            Catch ex As Exception
                MsgBox("برنامه اشکالی دارددر بارگزاری گزارش - لطفا با برنامه نویس تماس بگیرید" & ex.ToString)
                loadshode = False
            End Try

        End If
        Try
            If loadshode = False Then
                Exit Sub
            End If
            ds.Clear()

            ' The formula field takes a Crystal string literal, so the date is wrapped in single
            ' quotes.
            rpt.DataDefinition.FormulaFields("PrintDate").Text = "'" & tarikh.TarikhRuz & "'"

            ' Credentials depend on PrjVariant.WindowsIntegratedSecurity: the server and database
            ' only, or with the SQL user name and password.
            If PrjVariant.WindowsIntegratedSecurity = True Then
                rpt.DataSourceConnections(0).SetConnection(PrjVariant.ServerName, PrjVariant.DataBaseName, True)
            Else
                rpt.DataSourceConnections(0).SetConnection(PrjVariant.ServerName, PrjVariant.DataBaseName, PrjVariant.DataBaseNameUserName, PrjVariant.DataBaseNameUserPass)

            End If
            rpt.SetDatabaseLogon(PrjVariant.DataBaseNameUserName, PrjVariant.DataBaseNameUserPass, PrjVariant.ServerName, PrjVariant.DataBaseName, False)
            If PrjVariant.WindowsIntegratedSecurity = True Then
                rpt.DataSourceConnections(0).IntegratedSecurity = True
            Else
                rpt.DataSourceConnections(0).IntegratedSecurity = False
            End If

            rptfrm = New ReportForm

            ' Limits the report to one receipt. For example, id 57 yields {Vw_ReceiptData.ID}=57.
            rpt.RecordSelectionFormula = "{Vw_ReceiptData.ID}=" & id.ToString
            rptfrm.CrystalReportViewer1.ReportSource = rpt
            ' Direct print sends the report to the printer without showing the viewer. In both
            ' branches the form is disposed afterwards.
            If directprint = True Then
                rptfrm.CrystalReportViewer1.PrintReport()
                rptfrm.Dispose()
            Else
                rptfrm.ShowDialog()
                rptfrm.Dispose()

            End If
        Finally
            ' Runs on the early Exit Sub as well, so the loaded report is always released.
            rpt.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs every check rather than stopping at the first failure, so each bad field gets its
    ''' ErrorProvider message in one pass. A passing field has its message cleared.
    ''' </summary>
    Private Function Checkdata() As Boolean
        Dim result As Boolean = True
        Dim Count As Integer
        ErrorMessage.Clear()

        ' The plate parts are checked by length only (2, 3 and 2 characters) plus a non-empty
        ' letter.
        If TXBLpNumber2left.Text.Length <> 2 Or CBXLpLetter.Text.Trim = "" Or TXBLpNumber3.Text.Length <> 3 Or TXBLpnumber2Right.Text.Length <> 2 Then
            ErrorMessage.SetError(TXBLpnumber2Right, "ورود پلاک خودرو به صورت کامل اجباری است")
            result = False
            ' Focus goes to the first incomplete part, in this order: left pair, three-digit part,
            ' right pair, then the letter.
            If TXBLpNumber2left.Text.Length <> 2 Then
                TXBLpNumber2left.Focus()
            ElseIf TXBLpNumber3.Text.Length <> 3 Then
                TXBLpNumber3.Focus()
            ElseIf TXBLpnumber2Right.Text.Length <> 2 Then
                TXBLpnumber2Right.Focus()
            Else
                CBXLpLetter.Focus()
            End If

        Else
            ErrorMessage.SetError(TXBLpnumber2Right, "")

        End If
        If Val(TXBFirstWeight.Text) <= 0 Then
            ErrorMessage.SetError(TXBFirstWeight, "وزن توزین اول باید بزرگتر از صفر باشد")
            result = False
        Else
            ErrorMessage.SetError(TXBFirstWeight, "")

        End If

        If tarikh.CheckTarikh(MTXBDate.Text) = False Then
            ErrorMessage.SetError(MTXBDate, "ورود تاریخ به صورت صحیح اجباری است")
            result = False
        Else
            ErrorMessage.SetError(MTXBDate, "")
        End If


        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        ' Counts other rows with the same trimmed receipt number. Excluding CurID lets an edited
        ' receipt keep its own number.
        Count = db.Tbl_ReceiptData.Where(Function(x) x.ReceiptNumber = TXBReceiptNumber.Text.Trim).Where(Function(y) y.ID <> CurID).Count


        If TXBReceiptNumber.Text = "" Then
            ErrorMessage.SetError(TXBReceiptNumber, "ورود شماره قبض اجباری است")
            result = False
        ElseIf Count > 0 Then
            ErrorMessage.SetError(TXBReceiptNumber, "شماره قبض وارد شده تکراری است")
            ' On a duplicate, the button for getting a new receipt number is shown.
            BTXNewReceiptNumber.Visible = True
            result = False
        Else
            ErrorMessage.SetError(TXBReceiptNumber, "")

        End If

        Return result
    End Function

    ''' <summary>
    ''' Tax and discount are percentages of price times net weight, not of the final weight.
    ''' Example: net 10000, drop 2 gives WeightDrop 200 and FinalWeight 9800. With price 50,
    ''' NetPrice is 490000. Discount 1 gives 5000 and tax 9 gives 45000, so FinalPrice is 490000 -
    ''' 5000 + 45000 = 530000.
    ''' </summary>
    Private Sub MathCalculation()
        Tax = Val(TXBTax.Text) * Val(TXBWarePrice.Text) * Val(TXBNetWeight.Text) / 100
        Discount = Val(TXBDiscount.Text) * Val(TXBWarePrice.Text) * Val(TXBNetWeight.Text) / 100
        WeightDrop = Val(TXBWeightDrop.Text) * Val(TXBNetWeight.Text) / 100
        ' With no positive net weight (only the first weighing done), the final weight is forced
        ' to 0 instead of going negative after the drop.
        If Val(TXBNetWeight.Text) > 0 Then
            FinalWeight = Val(TXBNetWeight.Text) - WeightDrop
        Else
            FinalWeight = 0
        End If

        NetPrice = FinalWeight * Val(TXBWarePrice.Text)
        ' A zero net price forces FinalPrice to 0, so tax and discount cannot produce a non-zero
        ' total.
        If NetPrice > 0 Then
            FinalPrice = NetPrice - Discount + Tax
        Else
            FinalPrice = 0
        End If


    End Sub

End Class
