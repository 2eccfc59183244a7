''' <summary>
''' Maintains user accounts and each user's rights as a user control. A grid lists every row of
''' Vw_User, and text boxes and check boxes edit one user at a time. ActionObject switches the
''' screen between states: New and Edit unlock the inputs, and Save and Cancel lock them again.
''' CurID, CurIDUserAccess and EncryptedPassword carry the selected account from the Edit handler to
''' the Save handler, and zero IDs mean a new account. Saving checks the input with Checkdata,
''' writes the user row and then the rights row through two stored-procedure calls that share
''' Output, and reloads the grid.
''' </summary>
Public Class UCUser
    ''' <summary>
    ''' Shared output parameter named RetID. After the user save its Value is passed on as the user
    ''' key of the rights row. The same object is then handed to the rights call and to the delete
    ''' call, so its Value is only meaningful right after the call that set it.
    ''' </summary>
    Dim Output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
    ''' <summary>
    ''' Key of the user being edited. It is 0 while entering a new user, which makes Checkdata
    ''' require a password and lets the duplicate-name query match every row.
    ''' </summary>
    Dim CurID As Long = 0
    ''' <summary>
    ''' Key of the rights row loaded by Edit (Vw_User.ID). It is reset to 0 by New, so the rights
    ''' call gets 0 for a new account.
    ''' </summary>
    Dim CurIDUserAccess As Long = 0
    ''' <summary>
    ''' Password as it is sent to the database. Edit fills it with the stored UserPass text, and
    ''' Save replaces it only when the password box is not empty.
    ''' </summary>
    Dim EncryptedPassword As String
    Private Sub LoadDatagrid()
        ' A fresh context is built from the shared connection string on each call, so the grid
        ' always shows rows as they stand in the database.
        Dim Db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim Obj As List(Of Vw_User) = Db.Vw_User.ToList
        ' The grid's columns (IDUser, UserName, UserPass, UserPhone, UserMobile, UserAddress) are
        ' read back by name in the Edit and Delete handlers, so renaming a view column breaks
        ' those lookups.
        Me.RGVWare.DataSource = Obj
    End Sub
    ''' <summary>
    ''' Runs all three checks even after one fails, so every faulty box gets its marker. Focus ends
    ''' on the last failing box. For example, a new user with both boxes blank marks both, and focus
    ''' lands on TXBPass.
    ''' </summary>
    Private Function Checkdata() As Boolean
        Dim Retvalue As Boolean = True
        ' Clearing first drops markers left by an earlier failed save before the new checks set
        ' their own.
        Me.ErrorMessage.Clear()

        If Me.TXBUser.Text.Trim = "" Then
            Me.ErrorMessage.SetError(Me.TXBUser, "ورود نام کاربری اجباری است")
            Retvalue = False
            Me.TXBUser.Focus()
        Else
            Me.ErrorMessage.SetError(Me.TXBUser, "")
        End If

        ' A blank password is allowed only when CurID is not 0. Editing then keeps the stored
        ' password, because Save leaves EncryptedPassword untouched.
        If Me.CurID = 0 And Me.TXBPass.Text.Trim = "" Then
            Me.ErrorMessage.SetError(Me.TXBPass, "ورود رمز عبور اجباری است")
            Retvalue = False
            Me.TXBPass.Focus()
        Else
            Me.ErrorMessage.SetError(Me.TXBPass, "")
        End If


        Dim db = New BasculedbEntities(PrjVariant.EntityConnectionString)
        ' Names are compared after trimming on both sides, so "ali" and " ali " count as the same
        ' name. The account being edited does not count against its own name.
        Dim cnt As Integer = (From x In db.Tbl_User Where x.UserName.Trim = Me.TXBUser.Text.Trim And x.ID <> Me.CurID).Count

        ' This message replaces any blank-name marker set above, since both use TXBUser.
        If cnt > 0 Then
            Me.ErrorMessage.SetError(Me.TXBUser, "نام کاربری تکراری است")
            Retvalue = False
            Me.TXBUser.Focus()
        End If

        Return Retvalue

    End Function

    Private Sub BTXSave_Click(sender As Object, e As EventArgs) Handles BTXSave.Click

        ' Saving is refused outright while PrjVariant.Owzan is False, before any input is checked.
        If PrjVariant.Owzan = False Then
            System.Windows.Forms.MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
            Exit Sub
        End If


        If Not Checkdata() Then
            Exit Sub
        End If
        ' An empty box skips encryption, so an edit sends back the UserPass value that Edit copied
        ' from the grid. The password is trimmed before encryption, so leading and trailing spaces
        ' are never stored.
        If Me.TXBPass.Text <> "" Then
            EncryptedPassword = CryptionAlgorithm.EncryptTextUsingUTF8(Me.TXBPass.Text.Trim)
        End If
        Try
            Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
            ' CurID is 0 for a new user and the row key when editing. Phone, mobile and address go
            ' in untrimmed, unlike the name and password.
            db.Insert_Update_Tbl_User(Me.CurID, Me.TXBUser.Text.Trim, Me.EncryptedPassword, Me.TXBPhone.Text, Me.TXBMobile.Text, Me.TXBAddress.Text, Me.Output)
            db.SaveChanges()


            Dim db1 As New BasculedbEntities(PrjVariant.EntityConnectionString)
            ' Output.Value from the user call supplies the user key here, so this call must come
            ' after the user call. The thirteen check box states are passed in a fixed order that
            ' must match the procedure's parameters.
            db1.Insert_Update_Tbl_UserAccess(Me.CurIDUserAccess, Me.Output.Value, Me.CBXEditLp.Checked, Me.CBXEditDateSerial.Checked, Me.CBXEditReceipt.Checked, Me.CBXEditFirstWeight.Checked, Me.CBXEditSecondWeight.Checked,
                                             Me.CBXManualWeight.Checked, Me.CBXDeleteReceipt.Checked, Me.CBXEditBaseInformation.Checked, Me.CBXDeleteBaseInformation.Checked, Me.CBXEditSeting.Checked, Me.CBXEditSMS.Checked, Me.CBXEditFinancial.Checked, Me.CBXSmsEnable.Checked, Me.Output)
            db1.SaveChanges()


            Me.ErrorMessage.Clear()
            System.Windows.Forms.MessageBox.Show("اطلاعات بدرستی ثبت شد")
            LoadDatagrid()
            ' After a successful save the inputs are locked again. CurID keeps its value until New
            ' or Edit sets it.
            ActionObject("Save")
        Catch ex As Exception
            ' Any failure in either database call ends up here. The user row may already be
            ' written when the rights call fails.
            System.Windows.Forms.MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " & Environment.NewLine & ex.ToString())
        End Try
    End Sub

    Private Sub BTXExit_Click(sender As Object, e As EventArgs) Handles BTXExit.Click
        ' Clearing the parent's controls removes this control from the screen before it is
        ' disposed. The background timer flag is switched back on for the host.
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Sets which buttons and inputs are usable for the action names "New", "Edit", "Save" and
    ''' "Cancel". Any other name changes nothing.
    ''' </summary>
    Private Sub ActionObject(ActionName As String)
        Select Case ActionName
            Case "New"
                Me.BTXNew.Enabled = False
                Me.BTXEdit.Enabled = False
                Me.BTXDelete.Enabled = False
                Me.BTXSave.Enabled = True
                Me.TXBUser.Enabled = True
                Me.TXBPass.Enabled = True
                Me.TXBMobile.Enabled = True
                Me.TXBPhone.Enabled = True
                Me.TXBAddress.Enabled = True
                Me.CBXEditLp.Enabled = True
                Me.CBXEditDateSerial.Enabled = True
                Me.CBXEditReceipt.Enabled = True
                Me.CBXEditFirstWeight.Enabled = True
                Me.CBXEditSecondWeight.Enabled = True
                Me.CBXManualWeight.Enabled = True
                Me.CBXDeleteReceipt.Enabled = True
                Me.CBXEditBaseInformation.Enabled = True
                Me.CBXDeleteBaseInformation.Enabled = True
                Me.CBXEditSeting.Enabled = True
                Me.CBXEditSMS.Enabled = True
                Me.CBXEditFinancial.Enabled = True
                Me.CBXSmsEnable.Enabled = True


                ' Clearing the settings box at 129 fires its handler, which exits on an unchecked
                ' box, so the other boxes stay cleared.
                Me.TXBUser.Text = ""
                Me.TXBPass.Text = ""
                Me.TXBMobile.Text = ""
                Me.TXBPhone.Text = ""
                Me.TXBAddress.Text = ""
                Me.CBXEditLp.Checked = False
                Me.CBXEditDateSerial.Checked = False
                Me.CBXEditReceipt.Checked = False
                Me.CBXEditFirstWeight.Checked = False
                Me.CBXEditSecondWeight.Checked = False
                Me.CBXManualWeight.Checked = False
                Me.CBXDeleteReceipt.Checked = False
                Me.CBXEditBaseInformation.Checked = False
                Me.CBXDeleteBaseInformation.Checked = False
                Me.CBXEditSeting.Checked = False
                Me.CBXEditSMS.Checked = False
                Me.CBXEditFinancial.Checked = False
                Me.CBXSmsEnable.Checked = False
                Me.ErrorMessage.Clear()
                Me.TXBUser.Focus()

                ' Zero keys make the next save a new user and a new rights row.
                Me.CurID = 0
                Me.CurIDUserAccess = 0
            Case "Edit"
                ' Unlike New, this keeps the field values that BTXEdit_Click has just loaded.
                Me.BTXNew.Enabled = False
                Me.BTXEdit.Enabled = False
                Me.BTXDelete.Enabled = False
                Me.BTXSave.Enabled = True
                Me.TXBUser.Enabled = True
                Me.TXBPass.Enabled = True
                Me.TXBMobile.Enabled = True
                Me.TXBPhone.Enabled = True
                Me.TXBAddress.Enabled = True
                Me.CBXEditLp.Enabled = True
                Me.CBXEditDateSerial.Enabled = True
                Me.CBXEditReceipt.Enabled = True
                Me.CBXEditFirstWeight.Enabled = True
                Me.CBXEditSecondWeight.Enabled = True
                Me.CBXManualWeight.Enabled = True
                Me.CBXDeleteReceipt.Enabled = True
                Me.CBXEditBaseInformation.Enabled = True
                Me.CBXDeleteBaseInformation.Enabled = True
                Me.CBXEditSeting.Enabled = True
                Me.CBXEditSMS.Enabled = True
                Me.CBXEditFinancial.Enabled = True
                Me.CBXSmsEnable.Enabled = True
                Me.TXBUser.Focus()
                ErrorMessage.Clear()
            Case "Save"
                Me.BTXNew.Enabled = True
                Me.BTXEdit.Enabled = True
                Me.BTXDelete.Enabled = True
                Me.BTXSave.Enabled = False
                Me.TXBUser.Enabled = False
                Me.TXBPass.Enabled = False
                Me.TXBMobile.Enabled = False
                Me.TXBPhone.Enabled = False
                Me.TXBAddress.Enabled = False
                Me.CBXEditLp.Enabled = False
                Me.CBXEditDateSerial.Enabled = False
                Me.CBXEditReceipt.Enabled = False
                Me.CBXEditFirstWeight.Enabled = False
                Me.CBXEditSecondWeight.Enabled = False
                Me.CBXManualWeight.Enabled = False
                Me.CBXDeleteReceipt.Enabled = False
                Me.CBXEditBaseInformation.Enabled = False
                Me.CBXDeleteBaseInformation.Enabled = False
                Me.CBXEditSeting.Enabled = False
                Me.CBXEditSMS.Enabled = False
                Me.CBXEditFinancial.Enabled = False
                Me.CBXSmsEnable.Enabled = False
                Me.BTXNew.Focus()
                ErrorMessage.Clear()
            ' Same locking as Save. CurID and the field contents are left as they are, and the
            ' next New or Edit replaces them.
            Case "Cancel"
                Me.BTXNew.Enabled = True
                Me.BTXEdit.Enabled = True
                Me.BTXDelete.Enabled = True
                Me.BTXSave.Enabled = False
                Me.TXBUser.Enabled = False
                Me.TXBPass.Enabled = False
                Me.TXBMobile.Enabled = False
                Me.TXBPhone.Enabled = False
                Me.TXBAddress.Enabled = False
                Me.CBXEditLp.Enabled = False
                Me.CBXEditDateSerial.Enabled = False
                Me.CBXEditReceipt.Enabled = False
                Me.CBXEditFirstWeight.Enabled = False
                Me.CBXEditSecondWeight.Enabled = False
                Me.CBXManualWeight.Enabled = False
                Me.CBXDeleteReceipt.Enabled = False
                Me.CBXEditBaseInformation.Enabled = False
                Me.CBXDeleteBaseInformation.Enabled = False
                Me.CBXEditSeting.Enabled = False
                Me.CBXEditSMS.Enabled = False
                Me.CBXEditFinancial.Enabled = False
                Me.CBXSmsEnable.Enabled = False
                Me.BTXNew.Focus()
                ErrorMessage.Clear()
        End Select
    End Sub

    Private Sub BTXNew_Click(sender As Object, e As EventArgs) Handles BTXNew.Click
        ActionObject("New")
    End Sub

    Private Sub BTXCancel_Click(sender As Object, e As EventArgs) Handles BTXCancel.Click
        ActionObject("Cancel")
    End Sub
    Private Sub BTXEdit_Click(sender As Object, e As EventArgs) Handles BTXEdit.Click

        ' The built-in administrator is recognised only by this exact UserName text. With no row
        ' selected there is nothing to edit.
        If Me.RGVWare.SelectedRows.Count = 0 Then Exit Sub
        If Me.RGVWare.SelectedRows(0).Cells("UserName").Value.ToString = "مدیر سیستم" Then
            System.Windows.Forms.MessageBox.Show("این گزینه قابل ویرایش نیست")
            Exit Sub
        End If


        Dim UserData As Vw_User

        ' The cell text is converted implicitly to Long, so a non-numeric IDUser would throw here.
        Me.CurID = Me.RGVWare.SelectedRows(0).Cells("IDUser").Value.ToString()

        Me.TXBUser.Text = Me.RGVWare.SelectedRows(0).Cells("UserName").Value.ToString
        Me.EncryptedPassword = Me.RGVWare.SelectedRows(0).Cells("UserPass").Value.ToString
        Me.TXBPhone.Text = Me.RGVWare.SelectedRows(0).Cells("UserPhone").Value.ToString
        Me.TXBMobile.Text = Me.RGVWare.SelectedRows(0).Cells("UserMobile").Value.ToString
        Me.TXBAddress.Text = Me.RGVWare.SelectedRows(0).Cells("UserAddress").Value.ToString
        ' The password box starts empty so that a save without a new password keeps the stored
        ' one.
        Me.TXBPass.Text = ""
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        ' The view is read again by IDUser to get the rights columns and the rights row key (ID),
        ' which the grid values above do not supply.
        UserData = (From x In db.Vw_User Where x.IDUser = Me.CurID).FirstOrDefault
        ' The settings right comes first: ticking it ticks every other right, and the lines below
        ' then put back the user's own.
        Me.CBXEditSeting.Checked = UserData.EditSeting
        Me.CBXEditLp.Checked = UserData.EditLPNumber
        Me.CBXEditDateSerial.Checked = UserData.EditDateReceiptNumber
        Me.CBXEditReceipt.Checked = UserData.EditRecordGeneralData
        Me.CBXEditFirstWeight.Checked = UserData.EditFirtstWeight
        Me.CBXEditSecondWeight.Checked = UserData.EditSecondWeight
        Me.CBXManualWeight.Checked = UserData.EnterManualWeight
        Me.CBXDeleteReceipt.Checked = UserData.DeletRecord
        Me.CBXEditBaseInformation.Checked = UserData.EditBasicData
        Me.CBXEditSMS.Checked = UserData.EditSMS
        Me.CBXEditFinancial.Checked = UserData.EditFinancial
        Me.CBXDeleteBaseInformation.Checked = UserData.DeleteBasicData
        Me.CBXSmsEnable.Checked = UserData.SmsEnable
        ' Remembered so the rights call updates this user's existing rights row.
        Me.CurIDUserAccess = UserData.ID
        ActionObject("Edit")

    End Sub
    ''' <summary>
    ''' Each of the five text boxes turns yellow while it has focus and white when it loses it.
    ''' BackColor is set through late binding on sender.
    ''' </summary>
    Private Sub TXBUser_GotFocus(sender As Object, e As EventArgs) Handles TXBUser.GotFocus, TXBPass.GotFocus,
      TXBMobile.GotFocus, TXBPhone.GotFocus, TXBAddress.GotFocus
        sender.BackColor = Color.Yellow
    End Sub
    Private Sub TXBUser_LostFocus(sender As Object, e As EventArgs) Handles TXBUser.LostFocus, TXBPass.LostFocus,
      TXBMobile.LostFocus, TXBPhone.LostFocus, TXBAddress.LostFocus
        sender.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Enter acts as Tab here, moving focus to the next control. Marking the key handled keeps the
    ''' Enter character out of the box.
    ''' </summary>
    Private Sub UCUser_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress, TXBAddress.KeyPress, TXBUser.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            SendKeys.Send("{Tab}")
            e.Handled = True

        End If
    End Sub

    Private Sub TXBPhone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBMobile.KeyPress, TXBPass.KeyPress, TXBPhone.KeyPress
        ' Phone, mobile and password accept only characters that IsNumeric accepts, plus the two
        ' editing keys. A password made of letters therefore cannot be typed.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) And e.KeyChar <> Convert.ToChar(Keys.Delete) Then
            e.Handled = True
        End If

        ' Enter fails the numeric test above and is already marked handled, and here it also moves
        ' focus on as in the other boxes.
        If e.KeyChar = ChrW(Keys.Enter) Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

    Private Sub UCUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDatagrid()
        ' Plan-based hiding runs after the grid loads and before focus is set, so hidden boxes
        ' never take part in tab order.
        ExecuteSoftplanAccess()
        Me.BTXNew.Focus()
        EnglishtoFarsiLanguageSwitch()
    End Sub
    Private Sub ExecuteSoftplanAccess()
        ' Under the "Baplan" plan the financial and SMS boxes are only hidden. They are still
        ' saved, and the settings box below can still tick them.
        If PrjVariant.SoftPlan = "Baplan" Then
            Me.CBXEditFinancial.Visible = False
            Me.CBXEditSMS.Visible = False
            Me.CBXSmsEnable.Visible = False
        End If
    End Sub
    Private Sub CBXEditSeting_CheckedChanged(sender As Object, e As EventArgs) Handles CBXEditSeting.CheckedChanged
        ' Only ticking cascades. Unticking settings leaves the other twelve rights as they are.
        If Not Me.CBXEditSeting.Checked Then
            Exit Sub

        End If

        ' Every other right is ticked, including any boxes hidden by ExecuteSoftplanAccess.
        Me.CBXEditLp.Checked = True
        Me.CBXEditDateSerial.Checked = True
        Me.CBXEditReceipt.Checked = True
        Me.CBXEditFirstWeight.Checked = True
        Me.CBXEditSecondWeight.Checked = True
        Me.CBXManualWeight.Checked = True
        Me.CBXDeleteReceipt.Checked = True
        Me.CBXEditBaseInformation.Checked = True
        Me.CBXDeleteBaseInformation.Checked = True
        Me.CBXEditFinancial.Checked = True
        Me.CBXEditSMS.Checked = True
        Me.CBXSmsEnable.Checked = True
    End Sub

    Private Sub BTXDelete_Click(sender As Object, e As EventArgs) Handles BTXDelete.Click

        If Me.RGVWare.SelectedRows.Count = 0 Then Exit Sub
        If Me.RGVWare.SelectedRows(0).Cells("UserName").Value.ToString = "مدیر سیستم" Then
            System.Windows.Forms.MessageBox.Show("این گزینه قابل حذف نیست")
            Exit Sub
        End If

        ' The comparison is between the cell text and PrjVariant.CurUserID, so the logged-in user
        ' cannot delete their own row.
        If Me.RGVWare.SelectedRows(0).Cells("IDUser").Value.ToString = PrjVariant.CurUserID Then
            System.Windows.Forms.MessageBox.Show("کاربر حاضر قابل حذف نیست")
            Exit Sub
        End If

        If System.Windows.Forms.MessageBox.Show("آیا مطمئن به حذف این گزینه از لیست هستید", "توجه", System.Windows.Forms.MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' Val turns the cell text into a number. Text that does not start with digits gives 0.
            Me.CurID = Val(Me.RGVWare.SelectedRows(0).Cells("IDUser").Value.ToString())
            Dim db = New BasculedbEntities(PrjVariant.EntityConnectionString)
            Try
                db.Delete_User_Tbl_User(Me.CurID, Me.Output)
                db.SaveChanges()
                ' Only 0 reloads the grid. Value 1 leaves the row in place and shows a refusal,
                ' and any other value shows nothing.
                Select Case Me.Output.Value
                    Case 0
                        LoadDatagrid()
                        System.Windows.Forms.MessageBox.Show("کاربر مورد نظر حذف گردید")
                    Case 1
                        System.Windows.Forms.MessageBox.Show("کاربر مورد نظر در لیست قبوض ثبت شده است و امکان حذف وجود ندارد")
                End Select
            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show("خطا در حذف رکورد انتخاب شده" & ex.ToString())
            End Try
        End If
    End Sub

#Region "Access Level"


    ''' <summary>
    ''' None of these handlers affects other boxes. The only cascade between rights comes from the
    ''' settings box handler above.
    ''' </summary>
    Private Sub CBXSmsEnable_CheckedChanged(sender As Object, e As EventArgs) Handles CBXSmsEnable.CheckedChanged

    End Sub

    Private Sub CBXManualWeight_CheckedChanged(sender As Object, e As EventArgs) Handles CBXManualWeight.CheckedChanged

    End Sub

    Private Sub CBXDeleteReceipt_CheckedChanged(sender As Object, e As EventArgs) Handles CBXDeleteReceipt.CheckedChanged
    End Sub

    Private Sub CBXEditBaseInformation_CheckedChanged(sender As Object, e As EventArgs) Handles CBXEditBaseInformation.CheckedChanged
    End Sub

    Private Sub CBXDeleteBaseInformation_CheckedChanged(sender As Object, e As EventArgs) Handles CBXDeleteBaseInformation.CheckedChanged
    End Sub

    Private Sub CBXEditFinancial_CheckedChanged(sender As Object, e As EventArgs) Handles CBXEditFinancial.CheckedChanged
    End Sub
    Private Sub CBXEditSMS_CheckedChanged(sender As Object, e As EventArgs) Handles CBXEditSMS.CheckedChanged
    End Sub
    Private Sub CBXEditSecondWeight_CheckedChanged(sender As Object, e As EventArgs) Handles CBXEditSecondWeight.CheckedChanged
    End Sub

    Private Sub CBXEditFirstWeight_CheckedChanged(sender As Object, e As EventArgs) Handles CBXEditFirstWeight.CheckedChanged
    End Sub

    Private Sub CBXEditReceipt_CheckedChanged(sender As Object, e As EventArgs) Handles CBXEditReceipt.CheckedChanged
    End Sub

    Private Sub CBXEditDateSerial_CheckedChanged(sender As Object, e As EventArgs) Handles CBXEditDateSerial.CheckedChanged
    End Sub

    Private Sub CBXEditLp_CheckedChanged(sender As Object, e As EventArgs) Handles CBXEditLp.CheckedChanged
    End Sub
#End Region

End Class
