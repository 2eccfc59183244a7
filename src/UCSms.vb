''' <summary>
''' The SMS page: every Tbl_SMS row (queued, sent or failed, with its status) and the credit the SMS
''' service reports for the account in the settings.
''' </summary>
Public Class UCSms
    Dim SMS_Service As New BelneNix.com.payam_resan.www.SmsV2

    Private Sub UCSms_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        BSSms.DataSource = db.Tbl_SMS.OrderByDescending(Function(x) x.ID).ToList
        Try
            LBLCredit.Text = "اعتبار باقیمانده : " & Me.SMS_Service.GeCredit(Trim(PrjVariant.SmsServiceUser), Trim(PrjVariant.SmsServicePass)) & " پیامک"
        Catch ex As Exception
            LBLCredit.Text = "خطای اتصال"
        End Try
    End Sub

    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub
End Class
