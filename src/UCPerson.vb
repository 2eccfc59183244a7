' Maintains the Tbl_Person records of one person type, listing them newest first in a grid bound
' through BSPerson and letting the user add, edit, delete or pick one. ActionObject moves the
' buttons and input fields between browse mode and input mode, and a save only makes sense after
' New or Edit has set CurID and filled the fields. Saving and deleting go through stored-procedure
' calls on the entity context and then reload the grid with LoadDatagrid. Permission flags and
' results are read from and written to PrjVariant, and the control closes auxiliaryForm when a
' record is picked or the user exits.
Imports System.Data.Objects

Public Class UCPerson

#Region " Properties "

    ''' <summary>
    ''' Long-lived context used by the save call and by ResetRecordID. LoadDatagrid and the delete
    ''' handler open their own contexts instead.
    ''' </summary>
    Private db As New BasculedbEntities(PrjVariant.EntityConnectionString)
    ''' <summary>
    ''' ID of the record being edited. New sets it to 0 and Edit loads it from the selected row.
    ''' CheckRepeat excludes this ID, so a record saved again under its own unchanged name is not
    ''' reported as a duplicate.
    ''' </summary>
    Private CurID As Int64 = 0
    ''' <summary>
    ''' Output parameter shared by the save and delete procedure calls. The delete handler reads its
    ''' value afterwards to decide whether the row was removed.
    ''' </summary>
    Dim Output As ObjectParameter = New ObjectParameter("RetID", 0)
    ''' <summary>
    ''' Every query filters on this code, and the save call writes it, together with personTypeName,
    ''' into the record.
    ''' </summary>
    Private personTypeCode As Integer = 4 ' اشخاص
    Private personTypeName As String = "اشخاص"
    ''' <summary>
    ''' Set on every reload. Edit and Delete return early when it is 0, which keeps them from
    ''' reading SelectedRows(0) on an empty grid.
    ''' </summary>
    Private RecordCount As Int64


#End Region


#Region " Methods "

    ''' <summary>
    ''' Runs two queries with the same filter: one fetches the rows ordered by descending ID, and
    ''' the other counts them for RecordCount.
    ''' </summary>
    Private Sub LoadDatagrid()
        Using db1 As New BasculedbEntities(PrjVariant.EntityConnectionString)
            Dim y As List(Of Tbl_Person)
            y = db1.Tbl_Person.Where(Function(x) x.PersonTypeCode = personTypeCode).OrderByDescending(Function(u) u.ID).ToList
            RecordCount = db1.Tbl_Person.Where(Function(x) x.PersonTypeCode = personTypeCode).Count
            BSPerson.DataSource = y
        End Using
    End Sub

    ''' <summary>
    ''' "New" and "Cancel" clear the fields. "Edit" leaves them as they are so that BTXEdit_Click
    ''' can fill them right after this call. "Save" locks the fields but keeps their text.
    ''' </summary>
    Private Sub ActionObject(ByVal ActionName As String)
        Select Case ActionName
            Case "New"
                BTXNew.Enabled = False
                BTXEdit.Enabled = False
                BTXDelete.Enabled = False
                BTXSave.Enabled = True
                TXBName.Enabled = True
                TXBMobile.Enabled = True
                TXBPhone.Enabled = True
                TXBAddress.Enabled = True
                CBXSmsEn.Enabled = True

                TXBName.Text = ""
                TXBMobile.Text = ""
                TXBPhone.Text = ""
                TXBAddress.Text = ""
                CBXSmsEn.Checked = False
                TXBName.Focus()
                ErrorMessage.Clear()
                ' Without this reset, an ID left over from an earlier edit would be passed to the
                ' save call and excluded from the duplicate check.
                CurID = 0


            Case "Edit"

                BTXNew.Enabled = False
                BTXEdit.Enabled = False
                BTXDelete.Enabled = False
                BTXSave.Enabled = True
                TXBName.Enabled = True
                TXBMobile.Enabled = True
                TXBPhone.Enabled = True
                TXBAddress.Enabled = True
                CBXSmsEn.Enabled = True
                TXBName.Focus()
                ErrorMessage.Clear()

            Case "Save"

                BTXNew.Enabled = True
                BTXEdit.Enabled = True
                BTXDelete.Enabled = True
                BTXSave.Enabled = False
                TXBName.Enabled = False
                TXBMobile.Enabled = False
                TXBPhone.Enabled = False
                TXBAddress.Enabled = False
                CBXSmsEn.Enabled = False
                BTXNew.Focus()
                ErrorMessage.Clear()

            Case "Cancel"
                BTXNew.Enabled = True
                BTXEdit.Enabled = True
                BTXDelete.Enabled = True
                BTXSave.Enabled = False

                TXBName.Enabled = False
                TXBMobile.Enabled = False
                TXBPhone.Enabled = False
                TXBAddress.Enabled = False
                CBXSmsEn.Enabled = False

                TXBName.Text = ""
                TXBMobile.Text = ""
                TXBPhone.Text = ""
                TXBAddress.Text = ""
                CBXSmsEn.Checked = False

                BTXNew.Focus()
                ErrorMessage.Clear()

        End Select
    End Sub

#End Region

#Region " Events Handlers "

    ''' <summary>
    ''' Loads the grid, switches the input language through Module1, then puts focus on the New
    ''' button.
    ''' </summary>
    Private Sub UCPerson_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadDatagrid()
        Module1.EnglishtoFarsiLanguageSwitch()
        BTXNew.Focus()
    End Sub

    ''' <summary>
    ''' Both checks always run, so both fields can show an error at once, and focus ends on the last
    ''' field that failed. The mobile number must be exactly 11 characters after trimming, but only
    ''' when SMS is checked. For example, a 10-digit number fails with SMS checked and passes with
    ''' it unchecked.
    ''' </summary>
    Private Function Checkdata() As Boolean
        Checkdata = True
        If TXBName.Text.Trim = "" Then
            ErrorMessage.SetError(TXBName, "ورود نام شخص اجباری است")
            Checkdata = False
            TXBName.Focus()
        Else
            ErrorMessage.SetError(TXBName, "")
        End If
        If CBXSmsEn.Checked = True And Len(TXBMobile.Text.Trim) <> 11 Then
            ErrorMessage.SetError(TXBMobile, "ورود شماره تلفن همراه به صورت یک عدد 11 رقمی اجباری است")
            Checkdata = False
            TXBMobile.Focus()
        Else
            ErrorMessage.SetError(TXBMobile, "")
        End If
    End Function

    ''' <summary>
    ''' Counts other records of the same type whose name equals the trimmed name box. For a new
    ''' record CurID is 0, so no existing record is excluded.
    ''' </summary>
    Private Function CheckRepeat() As Boolean
        CheckRepeat = False
        Dim dbx As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim c As Integer = dbx.Tbl_Person.Where(Function(x) x.PersonTypeCode = personTypeCode And x.PersonName = TXBName.Text.Trim).Where(Function(y) y.ID <> CurID).Count
        If c > 0 Then
            MessageBox.Show("نام وارد شده تکراری است")
            CheckRepeat = True
            Exit Function
        Else
        End If
    End Function

    ''' <summary>
    ''' Order matters: the hardware-lock flag, then field validation, then the duplicate check, and
    ''' only then the database call. If the call throws, the control stays in input mode so the user
    ''' can correct the fields and save again.
    ''' </summary>
    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        If PrjVariant.Owzan = False Then
            MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
            Exit Sub
        End If
        If Checkdata() = False Then Exit Sub
        If CheckRepeat() = True Then Exit Sub
        Try
            db.Insert_Update_Tbl_Person(CurID, TXBName.Text.Trim, TXBPhone.Text.Trim, TXBMobile.Text.Trim, TXBAddress.Text.Trim, CBXSmsEn.Checked, personTypeCode, personTypeName, Output)
            db.SaveChanges()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
            LoadDatagrid()
            ActionObject("Save")
        Catch ex As Exception
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " & Environment.NewLine & ex.ToString)

        End Try


    End Sub

    ''' <summary>
    ''' UCCancel is set to True so the caller knows nothing was picked. The background timer is
    ''' turned back on only when the control was not opened from the receipt form.
    ''' </summary>
    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        Me.Parent.Controls.Clear()
        If PrjVariant.EnterBasicDataFromReceiptFormSign = False Then
            PrjVariant.BackGroundTimerEnable = True
        End If
        PrjVariant.UCCancel = True
        auxiliaryForm.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Needs edit permission, at least one record, and a selected row whose name is not "-", since
    ''' that row cannot be edited. The PersonSmsEN cell text, "True" or "False", is converted to
    ''' Boolean when it is assigned to Checked.
    ''' </summary>
    Private Sub BTXEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXEdit.Click
        If PrjVariant.UserEditBasicData = False Then
            MessageBox.Show("شما دسترسی لازم جهت ویرایش را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        End If
        If RecordCount = 0 Then Exit Sub
        If RGVWare.SelectedRows(0).Cells.Item("PersonName").Value.ToString = "-" Then
            MessageBox.Show("این گزینه قابل ویرایش نیست")
            Exit Sub
        End If
        ActionObject("Edit")
        Dim CRt As Integer = BSPerson.Position
        If CRt < 0 Then Exit Sub
        CurID = Val(RGVWare.SelectedRows(0).Cells.Item("ID").Value.ToString)
        TXBName.Text = RGVWare.SelectedRows(0).Cells.Item("PersonName").Value.ToString
        TXBMobile.Text = RGVWare.SelectedRows(0).Cells.Item("PersonMobile").Value.ToString
        TXBPhone.Text = RGVWare.SelectedRows(0).Cells.Item("PersonPhone").Value.ToString
        TXBAddress.Text = RGVWare.SelectedRows(0).Cells.Item("PersonAddress").Value.ToString
        CBXSmsEn.Checked = RGVWare.SelectedRows(0).Cells.Item("PersonSmsEN").Value.ToString

    End Sub

    ''' <summary>
    ''' Highlights the text box that has focus. The LostFocus handler below restores white.
    ''' </summary>
    Private Sub TXBName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBName.GotFocus, TXBPhone.GotFocus, TXBMobile.GotFocus, TXBAddress.GotFocus
        sender.BackColor = Color.Yellow
    End Sub

    Private Sub TXBName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBName.LostFocus, TXBPhone.LostFocus, TXBMobile.LostFocus, TXBAddress.LostFocus
        sender.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Makes Enter act as Tab in the name and address boxes and on the control itself.
    ''' </summary>
    Private Sub UCPerson_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress, TXBName.KeyPress, TXBAddress.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            SendKeys.Send("{Tab}")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter is not numeric, so the first check marks it as handled. The second check still sends
    ''' Tab, so Enter moves to the next field without inserting anything.
    ''' </summary>
    Private Sub TXBMobile_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBPhone.KeyPress, TXBMobile.KeyPress
        'check for numeric input only
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

    Private Sub BTXNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTXNew.Click
        ActionObject("New")

    End Sub

    Private Sub BTXCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXCancel.Click
        ActionObject("Cancel")

    End Sub

    ''' <summary>
    ''' Passes the picked row's ID back through BasicDataSelectedValue and closes auxiliaryForm.
    ''' With no selected row, SelectedRows(0) throws and the empty Catch turns the double-click into
    ''' a no-op.
    ''' </summary>
    Private Sub RGVWare_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RGVWare.DoubleClick
        Try
            PrjVariant.BasicDataSelectedValue = Val(RGVWare.SelectedRows(0).Cells.Item("ID").Value.ToString)
            PrjVariant.UCCancel = False
            auxiliaryForm.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Needs delete permission, at least one record and a Yes answer. Only when the procedure
    ''' returns 0 in Output is the grid reloaded, a message shown and ResetRecordID called. Any
    ''' other value leaves the grid as it is without a message.
    ''' </summary>
    Private Sub BTXDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXDelete.Click

        If PrjVariant.UserDeleteBasicData = False Then
            MessageBox.Show("شما دسترسی لازم جهت حذف را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        End If
        If RecordCount = 0 Then Exit Sub
        If MessageBox.Show("آیا مطمئن به حذف این گزینه از لیست هستید", "توجه", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            CurID = Val(RGVWare.SelectedRows(0).Cells.Item("ID").Value.ToString)
            Dim db1 As New BasculedbEntities(PrjVariant.EntityConnectionString)
            Try
                db1.Delete_Seller_Tbl_Person(CurID, Output)
                db1.SaveChanges()
                Dim kol As Object = Output.Value
                If kol = 0 Then
                    LoadDatagrid()
                    MessageBox.Show("شخض مورد نظر حذف گردید")
                    db.ResetRecordID()
                End If
            Catch ex As Exception
                MessageBox.Show("خطا در حذف رکورد انتخاب شده" & ex.ToString)
            End Try

            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Click fires after the check state has already toggled, so Checked holds the new value. A
    ''' user without SMS permission therefore has the box unchecked again at once.
    ''' </summary>
    Private Sub CBXSmsEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBXSmsEn.Click
        If PrjVariant.UserSmsEnable = False And CBXSmsEn.Checked = True Then
            CBXSmsEn.Checked = False
            MessageBox.Show("شما دسترسی لازم جهت فعالسازی پیامک را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        End If
    End Sub

#End Region

End Class
