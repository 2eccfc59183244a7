''' <summary>
''' The current user changes their own password: the old one must match CurUserEncryptedPass and
''' the new one is typed twice.
''' </summary>
Public Class UCChangePassword
    ''' <summary>
    ''' Output parameter named RetID, handed to the password update procedure.
    ''' </summary>
    Dim Output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)

    Private Sub UCChangePassword_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the name is shown; the user is the one in PrjVariant.CurUserID.
        LBLUserName.Text = PrjVariant.CurUserName
    End Sub

    Private Sub TXBOldPass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBOldPass.GotFocus, TXBNewPass.GotFocus, TXBNewPassRepeat.GotFocus
        ' The sender is late-bound, so one handler colours all three password boxes.
        sender.BackColor = Color.Yellow
    End Sub
    Private Sub TXBOldPass_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBOldPass.LostFocus, TXBNewPass.LostFocus, TXBNewPassRepeat.LostFocus
        sender.BackColor = Color.White
    End Sub
    Private Sub TXBOldPass_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBOldPass.KeyPress, TXBNewPass.KeyPress, TXBNewPassRepeat.KeyPress
        ' The same filter as the password box of the users page.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) And e.KeyChar <> Convert.ToChar(Keys.Delete) Then
            e.Handled = True
        End If
        ' Enter moves focus to the next box instead of inserting a character.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

    Private Function Checkdata() As Boolean
        ' All three checks run, so every failing box shows its error; focus ends on the last one
        ' that failed.
        Checkdata = True
        ' The typed old password is trimmed and encrypted the same way as the new one, then
        ' compared with the encrypted value kept for the session.
        If CryptionAlgorithm.EncryptTextUsingUTF8(TXBOldPass.Text.Trim) <> PrjVariant.CurUserEncryptedPass Then
            ErrorMessage.SetError(TXBOldPass, "رمز عبور فعلی صحیح نمی باشد")
            Checkdata = False
            TXBOldPass.Focus()
        Else
            ErrorMessage.SetError(TXBOldPass, "")
        End If
        ' Trim makes a password of only spaces count as blank.
        If TXBNewPass.Text.Trim = "" Then
            ErrorMessage.SetError(TXBNewPass, "ورود رمز عبور جدید اجباری است")
            Checkdata = False
            TXBNewPass.Focus()
        Else
            ErrorMessage.SetError(TXBNewPass, "")
        End If
        ' Both sides are trimmed, so "123 " and "123" match. Two blank boxes pass this check, but
        ' the blank check above has already failed.
        If TXBNewPassRepeat.Text.Trim <> TXBNewPass.Text.Trim Then
            ErrorMessage.SetError(TXBNewPassRepeat, "تکرار رمز عبور جدید با رمز عبور جدید یکسان نیست")
            Checkdata = False
            TXBNewPassRepeat.Focus()
        Else
            ErrorMessage.SetError(TXBNewPassRepeat, "")
        End If
    End Function

    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        ' Save stops here while PrjVariant.Owzan is False, before any validation.
        If PrjVariant.Owzan = False Then
            MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
            Return
        End If
        If Not Checkdata() Then
            Exit Sub
        End If
        ' Encrypted once, so the same value goes to the database and into the session.
        Dim NewPass As String = CryptionAlgorithm.EncryptTextUsingUTF8(TXBNewPass.Text.Trim)
        Try
            Dim DC As New BasculedbEntities(PrjVariant.EntityConnectionString)
            ' Only the current user's row, PrjVariant.CurUserID, is updated.
            DC.Update_ChangePass_Tbl_User(PrjVariant.CurUserID, NewPass, Output)
            DC.SaveChanges()
            ' The next change in this session checks against the new password.
            PrjVariant.CurUserEncryptedPass = NewPass
            ' The boxes are cleared only after a successful save; on failure they keep their text.
            TXBOldPass.Text = ""
            TXBNewPass.Text = ""
            TXBNewPassRepeat.Text = ""
            ErrorMessage.Clear()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
        Catch ex As Exception
            ' On failure CurUserEncryptedPass keeps the old value, so the old password still
            ' passes the next check.
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " + Environment.NewLine + ex.ToString)
        End Try
    End Sub

    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        ' Parent-based steps come before Dispose, because clearing the parent removes this page
        ' and leaves Parent as Nothing.
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub
End Class
