' A settings screen that loads the single software settings row, edits the receipt picture length,
' width, size and enable flag, validates them and writes them back through a stored update
' procedure. The load handler fills the fields and keeps the row ID in CurID, which the save
' handler later passes to the update. The checkbox handler is also wired to Load, so the three
' picture boxes are enabled only while receipt pictures are on.
Imports DevComponents.DotNetBar
Public Class UCCameraSeting
    ''' <summary>
    ''' Set from the loaded row's ID and sent back as the key of the update on save.
    ''' </summary>
    Private CurID As Long = 0
    ''' <summary>
    ''' Output parameter named RetID passed to the update procedure; nothing here reads its value
    ''' afterwards.
    ''' </summary>
    Dim Output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
    Private Sub TXBPictureLenght_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBPictureWidth.GotFocus, TXBPictureSize.GotFocus, TXBPictureLenght.GotFocus
        sender.BackColor = Color.Yellow
    End Sub
    Private Sub TXBPictureLenght_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBPictureWidth.LostFocus, TXBPictureSize.LostFocus, TXBPictureLenght.LostFocus
        sender.BackColor = Color.White
    End Sub
    Private Sub TXBPictureLenght_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBPictureWidth.KeyPress, TXBPictureSize.KeyPress, TXBPictureLenght.KeyPress
        ' Only digit keys and Backspace get through, so a typed '.' or '-' is swallowed.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
        ' Return is neither a digit nor Backspace, so it is also swallowed above, and a Tab is
        ' sent to move focus to the next control.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            SendKeys.Send("{Tab}")
        End If

    End Sub

    Private Sub UCCameraSeting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Data As Tbl_SoftwareSeting
        Using Dc As New BasculedbEntities(PrjVariant.EntityConnectionString)
            ' Only the first row of the settings table is read.
            Data = Dc.Tbl_SoftwareSeting().FirstOrDefault()
            TXBPictureLenght.Text = Data.PictureLenght
            TXBPictureWidth.Text = Data.Picturewidth
            TXBPictureSize.Text = Data.PictureSize
            CBXReceiptPic.Checked = Data.ReceiptPicEn
            CurID = Data.ID
        End Using
    End Sub

    Private Function Checkdata() As Boolean
        ' Every field is checked even after a failure, so all bad fields get an error mark, and
        ' focus ends on the last bad one, e.g. bad length and bad size leave focus on size.
        Checkdata = True
        ' An empty box fails, and so does a value above the limit: 2000 passes but 2001 fails.
        If TXBPictureLenght.Text.Trim = "" Or Val(TXBPictureLenght.Text) > 2000 Then
            ErrorMessage.SetError(TXBPictureLenght, "ورود طول عکس تا حداکثر 2000 پیکسل مجاز است")
            Checkdata = False
            TXBPictureLenght.Focus()
        Else
            ErrorMessage.SetError(TXBPictureLenght, "")
        End If
        If TXBPictureWidth.Text.Trim = "" Or Val(TXBPictureWidth.Text) > 1500 Then
            ErrorMessage.SetError(TXBPictureWidth, "ورود عرض عکس تا حداکثر 1500 پیکسل مجاز است")
            Checkdata = False
            TXBPictureWidth.Focus()
        Else
            ErrorMessage.SetError(TXBPictureWidth, "")
        End If
        If TXBPictureSize.Text.Trim = "" Or Val(TXBPictureSize.Text) > 1000 Then
            ErrorMessage.SetError(TXBPictureSize, "ورود طول عکس تا حداکثر 1000 کیلوبایت مجاز است")
            Checkdata = False
            TXBPictureSize.Focus()
        Else
            ErrorMessage.SetError(TXBPictureSize, "")
        End If

    End Function

    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        Using DC As New BasculedbEntities(PrjVariant.EntityConnectionString)

            If Not Checkdata() Then
                Exit Sub
            End If
            Try
                ' Width is passed before length here, unlike the order of the checks.
                DC.Update_CameraSeting_Tbl_SoftwareSeting(CInt(CurID), CInt(TXBPictureWidth.Text), CInt(TXBPictureLenght.Text), CInt(TXBPictureSize.Text), CBXReceiptPic.Checked, Output)
                DC.SaveChanges()
                ErrorMessage.Clear()
                MessageBox.Show("اطلاعات بدرستی ثبت شد")
            Catch ex As Exception
                MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " + Environment.NewLine + ex.ToString)
            End Try
        End Using

    End Sub

    Private Sub CBXReceiptPic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBXReceiptPic.CheckedChanged, MyBase.Load
        ' Disabled boxes keep their values and are still validated on save.
        If CBXReceiptPic.Checked = True Then
            TXBPictureLenght.Enabled = True
            TXBPictureWidth.Enabled = True
            TXBPictureSize.Enabled = True
        Else
            TXBPictureLenght.Enabled = False
            TXBPictureWidth.Enabled = False
            TXBPictureSize.Enabled = False
        End If
    End Sub

    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        ' Removes this screen from its host, resumes the background timer and releases the screen.
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub

End Class
