' Maintains buyer records, which are Tbl_Person rows whose PersonTypeCode is 2, in a user control.
' A grid bound through BSBuyer lists the buyers, the text boxes edit one of them, and the buttons
' drive new, edit, save, cancel and delete. ActionObject moves the control between a browsing
' state and an editing state, and CurID carries the record id from New or Edit through to Save or
' Delete, with 0 meaning an insert. After a save or a double-click, the chosen id is written to
' PrjVariant.BasicDataSelectedValue and auxiliaryForm is closed, so the form that opened this
' control can read the picked buyer.
Imports System.Data.Objects
Imports Telerik.WinControls.UI
Public Class UCBuyer

    ''' <summary>
    ''' Only BTXSave_Click uses this shared context; the other methods create their own context for
    ''' each call.
    ''' </summary>
    Private db As New BasculedbEntities(PrjVariant.EntityConnectionString)
    Private Sub LoadDatagrid()
        ' A fresh context on every load means the grid shows rows written through other contexts,
        ' such as the one used by delete.
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        ' Newest buyers come first because the list is ordered by ID descending.
        Dim buyerlist As List(Of Tbl_Person) = (From x In db.Tbl_Person Where x.PersonTypeCode = personTypeCode Order By x.ID Descending).ToList
        BSBuyer.DataSource = buyerlist
    End Sub
    ''' <summary>
    ''' "New" and "Cancel" clear the inputs, "Edit" keeps them so BTXEdit_Click can fill them
    ''' afterwards, and "Save" leaves the saved values on screen. Any other name changes nothing.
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
                ' A CurID of 0 tells Insert_Update_Tbl_Person to add a row, and it also makes
                ' CheckRepeat compare against every buyer.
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

            ' CurID is not reset here, so it keeps the last id until New or Edit sets it again.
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
    Private Sub UCBuyer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadDatagrid()
        BTXNew.Focus()
        EnglishtoFarsiLanguageSwitch()
    End Sub
    ''' <summary>
    ''' Both checks always run, so every invalid field gets its error icon. Focus ends on the last
    ''' failing field; with an empty name and SMS checked with a 10-digit mobile, both fields are
    ''' flagged and focus lands on the mobile box.
    ''' </summary>
    Private Function Checkdata() As Boolean
        Dim DataOK As Boolean = True

        If TXBName.Text.Trim = "" Then
            ErrorMessage.SetError(TXBName, "ورود نام خریدار اجباری است")
            DataOK = False
            TXBName.Focus()
        Else
            ErrorMessage.SetError(TXBName, "")
        End If

        ' The 11-character rule applies only when SMS is enabled. Without it, any mobile text is
        ' accepted, including an empty one.
        If CBXSmsEn.Checked And Len(TXBMobile.Text.Trim) <> 11 Then
            ErrorMessage.SetError(TXBMobile, "ورود شماره تلفن همراه به صورت یک عدد 11 رقمی اجباری است")
            DataOK = False
            TXBMobile.Focus()
        Else
            ErrorMessage.SetError(TXBMobile, "")
        End If
        Return DataOK
    End Function
    ''' <summary>
    ''' Returns True when a duplicate exists. Excluding CurID lets an edited buyer keep its own
    ''' name, and buyers of other person types never count as duplicates.
    ''' </summary>
    Private Function CheckRepeat() As Boolean
        Dim RepeatOK As Boolean = False
        Dim CountRepeat As Integer
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        CountRepeat = (From x In db.Tbl_Person Where x.PersonTypeCode = personTypeCode And x.PersonName = Me.TXBName.Text.Trim And x.ID <> CurID).Count
        If CountRepeat > 0 Then
            MessageBox.Show("نام وارد شده تکراری است")
            RepeatOK = True
        End If
        Return RepeatOK
    End Function

    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        ' Saving is refused unless PrjVariant.Owzan is set.
        If Not PrjVariant.Owzan Then
            MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
            Exit Sub
        End If

        If Not Checkdata() Then
            Exit Sub
        End If
        If CheckRepeat() Then
            Exit Sub
        End If
        Try
            ' After the call, Output holds the RetID value, which is then passed on as the
            ' selected buyer.
            db.Insert_Update_Tbl_Person(CurID, TXBName.Text.Trim, TXBPhone.Text.Trim, TXBMobile.Text.Trim, TXBAddress.Text.Trim, CBXSmsEn.Checked, personTypeCode, personTypeName, Output)
            db.SaveChanges()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
            LoadDatagrid()
            ActionObject("Save")
            ' Errors while handing the id back are swallowed, so the outer handler never reports a
            ' failed save after the row is already written.
            Try
                PrjVariant.BasicDataSelectedValue = Output.Value
                PrjVariant.UCCancel = False
                auxiliaryForm.Close()
            Catch ex As Exception

            End Try
        Catch ex1 As Exception
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " & Environment.NewLine & ex1.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Exiting marks the pick as cancelled through UCCancel. The background timer is re-enabled
    ''' unless EnterBasicDataFromReceiptFormSign is set.
    ''' </summary>
    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        Me.Parent.Controls.Clear()
        If Not PrjVariant.EnterBasicDataFromReceiptFormSign Then
            PrjVariant.BackGroundTimerEnable = True
        End If

        PrjVariant.UCCancel = True
        auxiliaryForm.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Editing needs UserEditBasicData, and a row whose name is "-" can never be edited.
    ''' </summary>
    Private Sub BTXEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXEdit.Click
        If Not PrjVariant.UserEditBasicData Then
            MessageBox.Show("شما دسترسی لازم جهت ویرایش را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        End If
        If Me.RGVWare.SelectedRows.Count = 0 Then Exit Sub
        If Me.RGVWare.SelectedRows(0).Cells("PersonName").Value.ToString = "-" Then
            MessageBox.Show("این گزینه قابل ویرایش نیست")
            Exit Sub
        End If
        ' ActionObject runs before the position check, so a negative BSBuyer position leaves the
        ' inputs enabled but unfilled.
        ActionObject("Edit")
        Dim error1 As Integer = Me.BSBuyer.Position
        If error1 < 0 Then
            Exit Sub
        End If

        ' Val turns the ID cell text into a number. CurID then drives both the duplicate check and
        ' the update.
        CurID = Val(Me.RGVWare.SelectedRows(0).Cells("ID").Value.ToString())
        TXBName.Text = Me.RGVWare.SelectedRows(0).Cells("PersonName").Value.ToString()

        TXBMobile.Text = Me.RGVWare.SelectedRows(0).Cells("PersonMobile").Value.ToString()
        TXBPhone.Text = Me.RGVWare.SelectedRows(0).Cells("PersonPhone").Value.ToString()
        TXBAddress.Text = Me.RGVWare.SelectedRows(0).Cells("PersonAddress").Value.ToString()
        ' The cell's text, such as "True", is converted implicitly to the Boolean Checked value.
        CBXSmsEn.Checked = Me.RGVWare.SelectedRows(0).Cells("PersonSmsEN").Value.ToString()
    End Sub

    ''' <summary>
    ''' One handler serves all four text boxes, reaching BackColor through the late-bound sender.
    ''' </summary>
    Private Sub TXBName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBName.GotFocus, TXBMobile.GotFocus, TXBPhone.GotFocus, TXBAddress.GotFocus
        sender.BackColor = Color.Yellow
    End Sub
    Private Sub TXBName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBName.LostFocus, TXBMobile.LostFocus, TXBPhone.LostFocus, TXBAddress.LostFocus
        sender.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Pressing Enter in the control, the name box or the address box moves focus on, as Tab would.
    ''' </summary>
    Private Sub UCBuyer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress, TXBName.KeyPress, TXBAddress.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            SendKeys.Send("{Tab}")
            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' Only digits and backspace reach the text. For example, '7' passes and 'a' is blocked. Enter
    ''' is blocked by the first test but still sends Tab.
    ''' </summary>
    Private Sub TXBMobile_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBMobile.KeyPress, TXBPhone.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(Keys.Enter) Then
            SendKeys.Send("{Tab}")

        End If
    End Sub
    ''' <summary>
    ''' Type code 2 restricts loading, duplicate checks and saves to buyers.
    ''' </summary>
    Private personTypeCode As Integer = 2
    Private personTypeName As String = "خریدار"
    Private CurID As Long = 0
    ''' <summary>
    ''' Save and delete share this parameter; save reads an id from it and delete reads a status
    ''' code.
    ''' </summary>
    Private Output As New ObjectParameter("RetID", 0)
    Private Sub BTXNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXNew.Click
        ActionObject("New")
    End Sub

    Private Sub BTXCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXCancel.Click
        ActionObject("Cancel")
    End Sub

    ''' <summary>
    ''' Double-clicking returns the selected row's ID to the caller. Any exception, such as one
    ''' raised when no row is selected, is ignored.
    ''' </summary>
    Private Sub RGVWare_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RGVWare.DoubleClick
        Try

            PrjVariant.BasicDataSelectedValue = Val(Me.RGVWare.SelectedRows(0).Cells("ID").Value.ToString())
            PrjVariant.UCCancel = False
            auxiliaryForm.Close()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub BTXDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXDelete.Click
        If Not PrjVariant.UserDeleteBasicData Then
            MessageBox.Show("شما دسترسی لازم جهت حذف را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        End If
        If Me.RGVWare.SelectedRows.Count = 0 Then Exit Sub
        If Me.RGVWare.SelectedRows(0).Cells("PersonName").Value.ToString = "-" Then
            MessageBox.Show("این گزینه قابل حذف نیست")
            Exit Sub
        End If
        ' Nothing is deleted unless the user answers Yes.
        If MessageBox.Show("آیا مطمئن به حذف این گزینه از لیست هستید", "توجه", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            CurID = Val(Me.RGVWare.SelectedRows(0).Cells("ID").Value.ToString())
            Dim db = New BasculedbEntities(PrjVariant.EntityConnectionString)
            Try
                db.Delete_Buyer_Tbl_Person(CurID, Output)
                db.SaveChanges()
                ' Status 0 means the buyer was deleted. Statuses 1, 2 and 3 mean the buyer is
                ' referenced by receipts, by quick receipts, or by both, and the row is kept.
                Select Case Output.Value
                    Case 0
                        LoadDatagrid()
                        MessageBox.Show("خریدار مورد نظر حذف گردید")
                        ' ResetRecordID is called only after a successful delete.
                        db.ResetRecordID()
                    Case 1
                        MessageBox.Show("خریدار مورد نظر در لیست قبوض ثبت شده است و امکان حذف وجود ندارد")
                    Case 2
                        MessageBox.Show("خریدار مورد نظر در لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")
                    Case 3
                        MessageBox.Show("خریدار مورد نظر در لیست قبوض و همچنین لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")
                End Select
            Catch ex As Exception
                MessageBox.Show("خطا در حذف رکورد انتخاب شده" & ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Checking the SMS box without UserSmsEnable is undone at once, while unchecking it is always
    ''' allowed.
    ''' </summary>
    Private Sub CBXSmsEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBXSmsEn.Click
        If Not PrjVariant.UserSmsEnable And CBXSmsEn.Checked Then
            CBXSmsEn.Checked = False
            MessageBox.Show("شما دسترسی لازم جهت فعالسازی پیامک را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        End If
    End Sub
End Class
