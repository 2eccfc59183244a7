''' <summary>
''' Login: the user picks a name from Tbl_User and enters the password; the current user's rights and
''' settings are then loaded and the main window opens. Without a database connection only the
''' database settings can be opened.
''' </summary>
Public Class LoginForm

    Private Sub LoginForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        PrjVariant.SysAdminPass = CryptionAlgorithm.DecryptTextUsingUTF8(GetSetting("OWN", "BelneNix", "SysAdminPassword", CryptionAlgorithm.EncryptTextUsingUTF8("1")))
        LBLLockResult.Text = PrjVariant.LockResultTxt
        BTXLogin.Enabled = PrjVariant.SqlConnOK
        BTXDataBase.Enabled = Not PrjVariant.SqlConnOK
        If PrjVariant.SqlConnOK Then
            Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
            CBXUserName.DataSource = (From x In db.Tbl_User Order By x.ID Select x.UserName).ToList
            CBXUserName.SelectedItem = GetSetting("OWN", "BelneNix", "LastUser", "")
        End If
    End Sub

    Private Sub BTXLogin_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTXLogin.Click
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim UserName As String = CBXUserName.Text
        Dim EncryptedPass As String = CryptionAlgorithm.EncryptTextUsingUTF8(TXBPassword.Text.Trim)
        Dim User As Tbl_User = (From x In db.Tbl_User Where x.UserName = UserName And x.UserPass = EncryptedPass).FirstOrDefault
        If User Is Nothing Then
            MessageBox.Show("نام کاربری یا رمز عبور صحیح نمی باشد")
            Exit Sub
        End If
        Dim Access As Tbl_UserAccess = (From x In db.Tbl_UserAccess Where x.IDUser = User.ID).FirstOrDefault
        Dim SoftSeting As Tbl_SoftwareSeting = db.Tbl_SoftwareSeting.FirstOrDefault
        PrjVariant.CurUserID = User.ID
        PrjVariant.CurUserName = User.UserName
        PrjVariant.CurUserEncryptedPass = User.UserPass
        PrjVariant.UserEditLPNumber = Access.EditLPNumber
        PrjVariant.UserEditDateReceiptNumber = Access.EditDateReceiptNumber
        PrjVariant.UserEditRecordGeneralData = Access.EditRecordGeneralData
        PrjVariant.UserEditFirtstWeight = Access.EditFirtstWeight
        PrjVariant.UserEditSecondWeight = Access.EditSecondWeight
        PrjVariant.UserEnterManualWeight = Access.EnterManualWeight
        PrjVariant.UserDeletRecord = Access.DeletRecord
        PrjVariant.UserEditBasicData = Access.EditBasicData
        PrjVariant.UserDeleteBasicData = Access.DeleteBasicData
        PrjVariant.UserEditSeting = Access.EditSeting
        PrjVariant.UserEditSMS = Access.EditSMS
        PrjVariant.UserEditFinancial = Access.EditFinancial
        PrjVariant.UserSmsEnable = Access.SmsEnable
        PrjVariant.CurReceiptFormat = SoftSeting.ReceiptTypeCode.ToString
        PrjVariant.ReceiptDirectPrint = SoftSeting.ReceiptDirectPrint
        SaveSetting("OWN", "BelneNix", "LastUser", User.UserName)
        TXBPassword.Clear()
        PrjVariant.SwitchUser = False
        Me.Hide()
        MainForm.ShowDialog()
        ' A closed dialog is only hidden: disposing it stops its timers, and the next login loads a new one.
        MainForm.Dispose()
        ' Switch user brings the login back, with the user list read again; exit ends it.
        If PrjVariant.SwitchUser Then
            LoginForm_Load(Me, EventArgs.Empty)
            Me.Show()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub BTXDataBase_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTXDataBase.Click
        DataBaseForm.ShowDialog()
    End Sub

    Private Sub BTXExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTXExit.Click
        Me.Close()
    End Sub

    Private Sub LoginForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' The splash form is closed once this dialog has ended, which ends the program; a second login
        ' (a setup without a server or plan shows it twice) finds the splash already closed.
        If LoadingForm.IsHandleCreated Then LoadingForm.BeginInvoke(New MethodInvoker(AddressOf LoadingForm.Close))
    End Sub
End Class
