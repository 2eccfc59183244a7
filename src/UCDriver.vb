''' <summary>
''' Maintains driver records, which are Tbl_Person rows with PersonTypeCode 3, inside a user
''' control: the grid is filled from the database, New and Edit switch the entry fields on, and Save
''' validates the fields, checks for a duplicate name and writes through the
''' Insert_Update_Tbl_Person procedure. ActionObject keeps buttons and fields in a matching enabled
''' state for each mode. CurID carries the ID of the record being edited from BTXEdit_Click to
''' CheckRepeat and BTXSave_Click. After a save or a double-click, the chosen ID is handed back
''' through PrjVariant.BasicDataSelectedValue and auxiliaryForm is closed, while Exit sets
''' PrjVariant.UCCancel instead.
''' </summary>
Public Class UCDriver

    Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
    ''' <summary>
    ''' Zero while a new record is being entered, and set from the grid's ID cell on Edit and
    ''' Delete. It is passed to the insert/update procedure and lets CheckRepeat skip the record
    ''' itself.
    ''' </summary>
    Dim CurID As Long = 0
    ''' <summary>
    ''' One output parameter shared by the save and delete calls: after a save its Value is returned
    ''' as the selected ID, and after a delete it holds the result code read in BTXDelete_Click.
    ''' </summary>
    Dim Output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
    ''' <summary>
    ''' The grid filter, the duplicate check and every saved record all use this code, so all three
    ''' work on the same subset of Tbl_Person.
    ''' </summary>
    Private personTypeCode As Integer = 3    '3 is code for vehicleDriver
    Private personTypeName As String = "راننده"

    Private Sub LoadDatagrid()
        ' A new context on each load makes the query read the table as it is now, rather than
        ' entities already tracked by the field db.
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim QRY = From x In db.Tbl_Person Where x.PersonTypeCode = personTypeCode Order By x.ID Descending

        BSDriver.DataSource = QRY.ToList
    End Sub

    ''' <summary>
    ''' New and Cancel clear the fields, Edit keeps them for BTXEdit_Click to fill, and Save leaves
    ''' the saved values visible but locked. Only New resets CurID to 0, which is the value the next
    ''' Save then passes for a new record.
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

    Private Sub UCDriver_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadDatagrid()
        BTXNew.Focus()
        EnglishtoFarsiLanguageSwitch()
    End Sub

    ''' <summary>
    ''' Both checks always run, so both error marks can show at once, and focus ends on the last
    ''' failing field. For example, an empty name together with SMS on and a 10-digit mobile leaves
    ''' focus on TXBMobile.
    ''' </summary>
    Private Function Checkdata() As Boolean
        Dim OutPut As Boolean = True

        If TXBName.Text.Trim = "" Then

            ErrorMessage.SetError(TXBName, "ورود نام راننده اجباری است")
            OutPut = False
            TXBName.Focus()
        Else
            ErrorMessage.SetError(TXBName, "")

        End If

        ' The length is checked only when SMS is on: "09121234567" (11 characters after trimming)
        ' passes. With SMS off, any mobile value is accepted, including an empty one.
        If CBXSmsEn.Checked And Len(TXBMobile.Text.Trim) <> 11 Then

            ErrorMessage.SetError(TXBMobile, "ورود شماره تلفن همراه به صورت یک عدد 11 رقمی اجباری است")
            OutPut = False
            TXBMobile.Focus()

        Else
            ErrorMessage.SetError(TXBMobile, "")

        End If
        Return OutPut
    End Function

    ''' <summary>
    ''' True means a duplicate was found. With no match the function ends without a Return, so it
    ''' yields the Boolean default, False.
    ''' </summary>
    Private Function CheckRepeat() As Boolean
        Dim OutPut As Boolean = False
        Dim NCount As Integer
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)

        ' Names are compared as trimmed text within the same person type. The ID <> CurID term
        ' lets an edited record keep its own name.
        NCount = (From x In db.Tbl_Person Where x.PersonTypeCode = personTypeCode AndAlso x.PersonName = TXBName.Text.Trim AndAlso x.ID <> CurID).Count

        If NCount > 0 Then
            MessageBox.Show("نام وارد شده تکراری است")
            OutPut = True
            Return OutPut
        End If
    End Function

    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        Try
            ' Saving is refused until PrjVariant.Owzan is True.
            If PrjVariant.Owzan = False Then
                MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
                Exit Sub
            End If

            ' Validation runs first, so an empty or invalid entry never reaches the duplicate
            ' query or the procedure call.
            If Not Checkdata() Then Exit Sub
            If CheckRepeat() Then Exit Sub
            db.Insert_Update_Tbl_Person(CurID, TXBName.Text.Trim, TXBPhone.Text.Trim, TXBMobile.Text.Trim, TXBAddress.Text.Trim, CBXSmsEn.Checked, personTypeCode, personTypeName, Output)
            db.SaveChanges()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
            LoadDatagrid()
            ActionObject("Save")
            Try
                ' Errors while handing back the ID or closing auxiliaryForm are swallowed here, so
                ' the outer save-failure message does not appear after the record has already been
                ' written.
                PrjVariant.BasicDataSelectedValue = Output.Value
                PrjVariant.UCCancel = False
                auxiliaryForm.Close()
            Catch ex As Exception
            End Try
        Catch ex As Exception
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " & Environment.NewLine & ex.ToString)
        End Try
    End Sub

    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        ' Clears every control in the parent container, not only this one, and then disposes this
        ' control. The background timer is re-enabled only when EnterBasicDataFromReceiptFormSign
        ' is False.
        Me.Parent.Controls.Clear()
        If Not PrjVariant.EnterBasicDataFromReceiptFormSign Then
            PrjVariant.BackGroundTimerEnable = True
        End If
        PrjVariant.UCCancel = True
        auxiliaryForm.Close()
        Me.Dispose()
    End Sub

    Private Sub BTXEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXEdit.Click
        Dim CurPos As Integer

        If PrjVariant.UserEditBasicData = False Then
            MessageBox.Show("شما دسترسی لازم جهت ویرایش را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        End If

        If RGVWare.SelectedRows.Count = 0 Then Exit Sub
        ' Rows whose name is "-" are protected from both editing and deletion.
        If RGVWare.SelectedRows(0).Cells("PersonName").Value.ToString = "-" Then
            MessageBox.Show("این گزینه قابل ویرایش نیست")
            Exit Sub
        End If

        ActionObject("Edit")
        CurPos = BSDriver.Position
        If CurPos < 0 Then Exit Sub
        ' Val reads the leading number of the cell text, for example "57" becomes 57. That value
        ' then names the record for the following Save.
        CurID = Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString)
        TXBName.Text = RGVWare.SelectedRows(0).Cells("PersonName").Value.ToString
        TXBMobile.Text = RGVWare.SelectedRows(0).Cells("PersonMobile").Value.ToString
        TXBPhone.Text = RGVWare.SelectedRows(0).Cells("PersonPhone").Value.ToString
        TXBAddress.Text = RGVWare.SelectedRows(0).Cells("PersonAddress").Value.ToString
        ' The cell text, such as "True", is converted implicitly to the Boolean Checked value.
        CBXSmsEn.Checked = RGVWare.SelectedRows(0).Cells("PersonSmsEN").Value.ToString
    End Sub

    Private Sub TXBName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBName.GotFocus, TXBPhone.GotFocus, TXBMobile.GotFocus, TXBAddress.GotFocus
        ' sender is late-bound, which works for the four text boxes this handler is attached to.
        sender.BackColor = Color.Yellow
    End Sub
    Private Sub TXBName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBName.LostFocus, TXBPhone.LostFocus, TXBMobile.LostFocus, TXBAddress.LostFocus
        sender.BackColor = Color.White
    End Sub

    Private Sub UCDriver_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress, TXBAddress.KeyPress, TXBName.KeyPress

        ' Enter acts like Tab and moves to the next control, and Handled keeps the keystroke out
        ' of the box.
        If e.KeyChar = ChrW(Keys.Return) Then
            SendKeys.Send("{Tab}")
            e.Handled = True
        End If

    End Sub

    Private Sub TXBMobile_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBPhone.KeyPress, TXBMobile.KeyPress
        ' Only digits and Backspace reach the box: "5" is kept and "a" is dropped. Enter is
        ' dropped too, but still moves focus through the Tab sent below.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            SendKeys.Send("{Tab}")

        End If
    End Sub

    Private Sub BTXNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXNew.Click
        ActionObject("New")
    End Sub

    Private Sub BTXCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXCancel.Click
        ActionObject("Cancel")
    End Sub

    Private Sub RGVWare_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RGVWare.DoubleClick
        Try
            ' Returns the row's ID to the caller and closes auxiliaryForm. Any exception is
            ' ignored, so a failed pick leaves everything as it was.
            PrjVariant.BasicDataSelectedValue = Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString)
            PrjVariant.UCCancel = False
            auxiliaryForm.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BTXDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXDelete.Click
        If PrjVariant.UserDeleteBasicData = False Then
            MessageBox.Show("شما دسترسی لازم جهت حذف را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        End If

        If RGVWare.SelectedRows.Count = 0 Then Exit Sub
        If RGVWare.SelectedRows(0).Cells("PersonName").Value.ToString = "-" Then
            MessageBox.Show("این گزینه قابل حذف نیست")
            Exit Sub
        End If

        ' Nothing is deleted unless the user answers Yes.
        If MessageBox.Show("آیا مطمئن به حذف این گزینه از لیست هستید", "توجه", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            CurID = Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString)
            Dim db1 As New BasculedbEntities(PrjVariant.EntityConnectionString)
            Try
                db1.Delete_Driver_Tbl_Person(CurID, Output)
                db1.SaveChanges()
                ' According to the messages, 0 means the driver was deleted and the grid is
                ' reloaded. Codes 1, 2 and 3 mean the driver is used in receipts, in quick
                ' receipts, or in both, and the record stays.
                Select Case Output.Value
                    Case 0
                        LoadDatagrid()
                        MessageBox.Show("راننده مورد نظر حذف گردید")
                        ' ResetRecordID is called on the field db, and only after a successful
                        ' delete.
                        db.ResetRecordID()
                    Case 1
                        MessageBox.Show("راننده مورد نظر در لیست قبوض ثبت شده است و امکان حذف وجود ندارد")
                    Case 2
                        MessageBox.Show("راننده مورد نظر در لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")
                    Case 3
                        MessageBox.Show("راننده مورد نظر در لیست قبوض و همچنین لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")
                End Select
            Catch ex As Exception
                MessageBox.Show("خطا در حذف رکورد انتخاب شده" & ex.ToString)
            End Try
        End If
    End Sub

    Private Sub CBXSmsEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBXSmsEn.Click
        ' Click runs after the check state has toggled, so users without UserSmsEnable can uncheck
        ' the box but any attempt to check it is reverted.
        If PrjVariant.UserSmsEnable = False And CBXSmsEn.Checked = True Then
            CBXSmsEn.Checked = False
            MessageBox.Show("شما دسترسی لازم جهت فعالسازی پیامک را ندارید . لطفا با مدیر سیستم تماس بگیرید")
        End If
    End Sub

End Class
