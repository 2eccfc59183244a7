''' <summary>
''' SMS settings: the service account, the message frame and the fields a receipt's SMS carries, kept
''' on the first Tbl_SoftwareSeting row; auto-send is also kept per computer (registry SmsAutoSend),
''' where MainForm's loadCurrentSMSSeting reads it.
''' </summary>
Public Class UCSmsSetting
    Private CurID As Long = 0
    Dim Output As New ObjectParameter("RetID", 0)

    Private Sub UCSmsSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Dc As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim Data As Tbl_SoftwareSeting = Dc.Tbl_SoftwareSeting().FirstOrDefault()
        TXBServiceNumber.Text = Data.SmsServiceNubmber
        TXBServiceUser.Text = Data.SmsServiceUser
        TXBServicePass.Text = Data.SmsServicePass
        TXBSmsLenght.Text = Data.SmsLenght
        TXBStartText.Text = Data.SmsStartText
        TXBEndText.Text = Data.SmsEndText
        CBXSmsSendEn.Checked = Data.SmsSendEn
        CBXSmsSendAuto.Checked = GetSetting("OWN", "BelneNix", "SmsAutoSend", "False")
        CBXReceiptNumber.Checked = Data.SmsReceiptNumber
        CBXLPNumber.Checked = Data.SmsLPNumber
        CBXWare.Checked = Data.SmsWare
        CBXSeller.Checked = Data.SmsSeller
        CBXBuyer.Checked = Data.SmsBuyer
        CBXDriver.Checked = Data.SmsDriver
        CBXOrigin.Checked = Data.SmsOrigin
        CBXDestination.Checked = Data.SmsDestination
        CBXOpType.Checked = Data.SmsOpType
        CBXTruckType.Checked = Data.SmsTruckType
        CBXNetWeight.Checked = Data.SmsNetWeight
        CurID = Data.ID
    End Sub

    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        If PrjVariant.Owzan = False Then
            MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
            Exit Sub
        End If
        Dim DC As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Try
            DC.Update_SMSSeting_Tbl_SoftwareSeting(CInt(CurID), TXBServiceNumber.Text.Trim, TXBServiceUser.Text.Trim, TXBServicePass.Text.Trim, Val(TXBSmsLenght.Text), TXBStartText.Text.Trim, TXBEndText.Text.Trim, CBXSmsSendEn.Checked, CBXSmsSendAuto.Checked, CBXReceiptNumber.Checked, CBXLPNumber.Checked, CBXWare.Checked, CBXSeller.Checked, CBXBuyer.Checked, CBXDriver.Checked, CBXOrigin.Checked, CBXDestination.Checked, CBXOpType.Checked, CBXTruckType.Checked, CBXNetWeight.Checked, Output)
            DC.SaveChanges()
            SaveSetting("OWN", "BelneNix", "SmsAutoSend", CBXSmsSendAuto.Checked.ToString)
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
        Catch ex As Exception
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " + Environment.NewLine + ex.ToString)
        End Try
    End Sub

    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub
End Class
