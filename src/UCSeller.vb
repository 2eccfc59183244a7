' Shows the persons whose PersonTypeCode is 1 (sellers) in a grid and lets the user add, edit and
' delete them. LoadDatagrid fills BSSeller, and ActionObject switches the buttons and input fields
' between browsing and editing. Save and delete call stored-procedure wrappers on the entity
' context. CurID carries the record being worked on from BTXNew_Click or BTXEdit_Click through
' CheckRepeat to BTXSave_Click, and the shared Output parameter brings back each procedure's
' result. A saved or double-clicked row's ID is written to PrjVariant.BasicDataSelectedValue
' before auxiliaryForm is closed.
Imports Telerik.WinControls.UI
Imports System.Data.EntityClient
Imports System.Data.Objects.SqlClient
Imports System.Data.SqlClient
Imports System.Math

Public Class UCSeller
    ''' <summary>
    ''' Long-lived context used for Insert_Update_Tbl_Person and ResetRecordID, while reads and
    ''' deletes each open their own context.
    ''' </summary>
    Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
    ''' <summary>
    ''' Key of the record being edited: set to 0 by "New", set to the selected row's ID by
    ''' BTXEdit_Click, and also overwritten by BTXDelete_Click.
    ''' </summary>
    Dim CurID As Long = 0
    ''' <summary>
    ''' Output parameter named RetID, reused by every procedure call. After a save its value is read
    ''' as the saved record's ID; after a delete it is read as a status code.
    ''' </summary>
    Dim Output As New System.Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
    ''' <summary>
    ''' The type code filters the grid and the duplicate check, and both the code and the name are
    ''' passed to the save procedure.
    ''' </summary>
    Dim personTypeCode As Integer = 1
    Dim personTypeName As String = "فروشنده"
   
    Private Sub LoadDatagrid()
        ' A new context on each reload, so the query does not read rows already tracked by db.
        Dim context = New BasculedbEntities(PrjVariant.EntityConnectionString)
        ' Newest records come first because rows are ordered by ID descending.
        Dim query = (From x In context.Tbl_Person
                     Where x.PersonTypeCode = personTypeCode
                     Order By x.ID Descending).ToList

        BSSeller.DataSource = query
    End Sub
    ''' <summary>
    ''' "New" and "Cancel" clear the fields, and only "New" resets CurID to 0. "Edit" keeps the
    ''' field values, because BTXEdit_Click fills them after this call. "Save" leaves the saved
    ''' values on show. Any other name changes nothing.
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
    Private Sub UCSeller_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDatagrid()
        EnglishtoFarsiLanguageSwitch()
        BTXNew.Focus()

    End Sub
    ''' <summary>
    ''' Both checks always run, so both error markers can show at once; if both fail, focus ends on
    ''' the mobile box because it is set last.
    ''' </summary>
    Private Function Checkdata() As Boolean
        Checkdata = True
        If TXBName.Text.Trim = "" Then
            ErrorMessage.SetError(TXBName, "ورود نام فروشنده اجباری است")
            Checkdata = False
            TXBName.Focus()
        Else
            ErrorMessage.SetError(TXBName, "")
        End If

        ' The mobile number is needed only when SMS is enabled, and only its trimmed length is
        ' checked. For example, "0912" with SMS on fails (length 4), and any value passes with SMS
        ' off.
        If CBXSmsEn.Checked And Not Len(TXBMobile.Text.Trim) = 11 Then
            ErrorMessage.SetError(TXBMobile, "ورود شماره تلفن همراه به صورت یک عدد 11 رقمی اجباری است")
            Checkdata = False
            TXBMobile.Focus()
        Else
            ErrorMessage.SetError(TXBMobile, "")
        End If
    End Function
    ''' <summary>
    ''' Returns True on a duplicate name, and the default False when the count is 0.
    ''' </summary>
    Private Function CheckRepeat() As Boolean
        Dim CheckRepeatError As Boolean = False
        Dim context = New BasculedbEntities(PrjVariant.EntityConnectionString)
        'Check Person NAME Repeat
        Dim Count As Integer = (From x In context.Tbl_Person
                                Where x.PersonTypeCode = personTypeCode
                                Where x.PersonName = TXBName.Text.Trim).Where(Function(y) y.ID <> CurID).Count

        If Count > 0 Then
            MessageBox.Show("نام وارد شده تکراری است")
            CheckRepeatError = True
            CheckRepeat = CheckRepeatError
        Else

        End If
    End Function
    Private Sub BTXSave_Click(sender As Object, e As EventArgs) Handles BTXSave.Click

        ' The save is refused unless PrjVariant.Owzan is True.
        If Not PrjVariant.Owzan Then
            MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
            Exit Sub
        End If

        ' Field validation runs before the duplicate query, so the database is queried only for
        ' valid input.
        If Not Checkdata() Then Exit Sub
        If CheckRepeat() Then Exit Sub

        Try
            ' CurID is the record key: 0 after New, or the grid row's ID after Edit.
            db.Insert_Update_Tbl_Person(CurID, TXBName.Text.Trim, TXBPhone.Text.Trim, TXBMobile.Text.Trim, TXBAddress.Text.Trim, CBXSmsEn.Checked, personTypeCode, personTypeName, Output)
            db.SaveChanges()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
            ' The grid is reloaded and the form returned to browsing only after the procedure call
            ' succeeds.
            LoadDatagrid()
            ActionObject("Save")
            ' This is a separate Try, so a failure while handing back the ID or closing
            ' auxiliaryForm does not show the save-failure message after data was stored.
            Try
                PrjVariant.BasicDataSelectedValue = CLng(Output.Value)
                PrjVariant.UCCancel = False
                auxiliaryForm.Close()
            Catch ex As Exception

            End Try


        Catch ex As Exception
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " & Environment.NewLine & ex.ToString)
        End Try

    End Sub

    Private Sub BTXExit_Click(sender As Object, e As EventArgs) Handles BTXExit.Click
        ' Removes this control from its host before it disposes itself.
        Me.Parent.Controls.Clear()
        ' The background timer is turned back on only when
        ' PrjVariant.EnterBasicDataFromReceiptFormSign is False.
        If Not PrjVariant.EnterBasicDataFromReceiptFormSign Then PrjVariant.BackGroundTimerEnable = True

        PrjVariant.UCCancel = True
        auxiliaryForm.Close()
        Me.Dispose()

    End Sub

    Private Sub BTXEdit_Click(sender As Object, e As EventArgs) Handles BTXEdit.Click
        If Not PrjVariant.UserEditBasicData Then
            MessageBox.Show("شما دسترسی لازم جهت ویرایش را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        End If
        If RGVWare.SelectedRows.Count = 0 Then Exit Sub
        ' A row named "-" is protected from editing, just as BTXDelete_Click protects it from
        ' deletion.
        If RGVWare.SelectedRows(0).Cells("PersonName").Value.ToString = "-" Then
            MessageBox.Show("این گزینه قابل ویرایش نیست")
            Exit Sub
        End If
        ActionObject("Edit")
        Dim Pos As Integer = BSSeller.Position
        ' Stops before loading fields when the binding source has no current item.
        If Pos < 0 Then
            Exit Sub
        End If
        CurID = Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString)

        TXBName.Text = RGVWare.SelectedRows(0).Cells("PersonName").Value.ToString
        TXBMobile.Text = RGVWare.SelectedRows(0).Cells("PersonMobile").Value.ToString
        TXBPhone.Text = RGVWare.SelectedRows(0).Cells("PersonPhone").Value.ToString
        TXBAddress.Text = RGVWare.SelectedRows(0).Cells("PersonAddress").Value.ToString
        ' The cell text, such as "True" or "False", is converted to the checkbox state.
        CBXSmsEn.Checked = CType(RGVWare.SelectedRows(0).Cells("PersonSmsEN").Value.ToString, Boolean)

    End Sub

    ''' <summary>
    ''' Gives the focused text box a yellow background; the LostFocus handler sets it back to white.
    ''' </summary>
    Private Sub TXBName_GotFocus(sender As Object, e As EventArgs) Handles TXBMobile.GotFocus, TXBPhone.GotFocus, TXBAddress.GotFocus, TXBName.GotFocus
        sender.BackColor = Color.Yellow
    End Sub

    Private Sub TXBName_LostFocus(sender As Object, e As EventArgs) Handles TXBMobile.LostFocus, TXBPhone.LostFocus, TXBAddress.LostFocus, TXBName.LostFocus
        sender.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control by sending Tab, and the key itself is discarded.
    ''' </summary>
    Private Sub UCSeller_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress, TXBName.KeyPress, TXBAddress.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
            e.Handled = True
        End If
    End Sub

    
    Private Sub TXBMobile_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TXBMobile.KeyPress, TXBPhone.KeyPress

        ' Any key that is not a digit or Backspace is discarded, Enter included; the next check
        ' still turns Enter into a Tab.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
        End If
    End Sub

    Private Sub BTXNew_Click(sender As Object, e As EventArgs) Handles BTXNew.Click
        ActionObject("New")
    End Sub

    Private Sub BTXCancel_Click(sender As Object, e As EventArgs) Handles BTXCancel.Click
        ActionObject("Cancel")
    End Sub

    ''' <summary>
    ''' Returns the double-clicked row's ID. Exceptions, for example when no row is selected, are
    ''' swallowed.
    ''' </summary>
    Private Sub RGVWare_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RGVWare.DoubleClick
        Try
            PrjVariant.BasicDataSelectedValue = Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString)
            PrjVariant.UCCancel = False
            auxiliaryForm.Close()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub BTXDelete_Click(sender As Object, e As EventArgs) Handles BTXDelete.Click
        
        If Not PrjVariant.UserDeleteBasicData Then
            MessageBox.Show("شما دسترسی لازم جهت حذف را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        End If
        If RGVWare.SelectedRows.Count = 0 Then Exit Sub
        If RGVWare.SelectedRows(0).Cells("PersonName").Value.ToString = "-" Then
            MessageBox.Show("این گزینه قابل حذف نیست")
            Exit Sub
        End If
        If MessageBox.Show("آیا مطمئن به حذف این گزینه از لیست هستید", "توجه", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            CurID = Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString)
            ' The delete runs on its own context rather than on db.
            Dim db2 As New BasculedbEntities(PrjVariant.EntityConnectionString)
            Try
                db2.Delete_Seller_Tbl_Person(CurID, Output)
                db2.SaveChanges()

                ' The procedure reports the result in Output: 0 means deleted; 1 means the seller
                ' is used in receipts; 2 means it is used in quick receipts; 3 means it is used in
                ' both. Only case 0 reloads the grid.
                Select Case Output.Value
                    Case 0
                        LoadDatagrid()
                        MessageBox.Show("فروشنده مورد نظر حذف گردید")
                        db.ResetRecordID()

                    Case 1
                        MessageBox.Show("فروشنده مورد نظر در لیست قبوض ثبت شده است و امکان حذف وجود ندارد")

                    Case 2
                        MessageBox.Show("فروشنده مورد نظر در لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")

                    Case 3
                        MessageBox.Show("فروشنده مورد نظر در لیست قبوض و همچنین لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")

                End Select

            Catch ex As Exception
                MessageBox.Show("خطا در حذف رکورد انتخاب شده" & ex.ToString)
            End Try
        Else

        End If
        
    End Sub

    Private Sub CBXSmsEn_Click(sender As Object, e As EventArgs) Handles CBXSmsEn.Click
        ' Reverts the tick when a user without SMS permission checks the box.
        If Not PrjVariant.UserSmsEnable And CBXSmsEn.Checked Then
            CBXSmsEn.Checked = False
            MessageBox.Show("شما دسترسی لازم جهت فعالسازی پیامک را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        Else

        End If
    End Sub

End Class
