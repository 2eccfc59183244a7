''' <summary>
''' Maintains the truck-type list: a grid bound through BSTruckType, two text boxes for a name and a
''' tariff, and buttons to add, edit, delete, save, cancel and exit. ActionObject switches the form
''' between browsing (New, Edit and Delete on; Save and the inputs off) and editing (the reverse).
''' CurID is shared state: New sets it to 0 and Edit sets it to the selected row's ID, and the save
''' and duplicate check both read it. A successful save or a double-click stores the chosen ID in
''' PrjVariant.BasicDataSelectedValue and closes auxiliaryForm, so the control can also be used as a
''' picker.
''' </summary>
Public Class UCTruckType

    ''' <summary>
    ''' Long-lived context used for the save procedure and ResetRecordID; reads and deletes create
    ''' their own contexts instead.
    ''' </summary>
    Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
    ''' <summary>
    ''' 0 while entering a new row, otherwise the ID of the row being edited; it is passed to the
    ''' save procedure and excluded in CheckRepeat.
    ''' </summary>
    Dim CurID As Long = 0
    ''' <summary>
    ''' Receives the RetID output of the save and delete procedures; the same object is reused by
    ''' both.
    ''' </summary>
    Dim Output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
    Private Sub LoadDatagrid()
        ' A new context on every call makes the grid reread the table, newest IDs first.
        Dim db2 As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim qry2 = (From x In db2.Tbl_TruckType
                 Order By x.ID Descending).ToList

        BSTruckType.DataSource = qry2
    End Sub
    ''' <summary>
    ''' Unknown action names fall through the Select and change nothing.
    ''' </summary>
    Private Sub ActionObject(ActionName As String)
        Select Case ActionName
            Case "New"
                BTXNew.Enabled = False
                BTXEdit.Enabled = False
                BTXDelete.Enabled = False
                BTXSave.Enabled = True
                TXBName.Enabled = True
                TXBTariff.Enabled = True

                TXBName.Text = ""
                TXBTariff.Text = "0"
                TXBName.Focus()

                ErrorMessage.Clear()
                ' Marks the pending save as a new row rather than an update.
                CurID = 0
            Case "Edit"
                BTXNew.Enabled = False
                BTXEdit.Enabled = False
                BTXDelete.Enabled = False
                BTXSave.Enabled = True
                TXBName.Enabled = True
                TXBTariff.Enabled = True


                TXBName.Focus()
                ErrorMessage.Clear()

            Case "Save"
                BTXNew.Enabled = True
                BTXEdit.Enabled = True
                BTXDelete.Enabled = True
                BTXSave.Enabled = False
                TXBName.Enabled = False
                TXBTariff.Enabled = False

                BTXNew.Focus()
                ErrorMessage.Clear()
            Case "Cancel"
                BTXNew.Enabled = True
                BTXEdit.Enabled = True
                BTXDelete.Enabled = True
                BTXSave.Enabled = False
                TXBName.Enabled = False
                TXBTariff.Enabled = False

                TXBName.Text = ""
                TXBTariff.Text = "0"
                BTXNew.Focus()
                ErrorMessage.Clear()
        End Select
    End Sub

    Private Sub UCTruckType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDatagrid()
        Me.BTXNew.Focus()
        ' Runs after LoadDatagrid, once the grid has its data.
        EnglishtoFarsiLanguageSwitch()

    End Sub

    Private Function Checkdata() As Boolean

        Dim Result As Boolean = True


        ' Only the name is required; a blank or whitespace-only name sets the error icon and moves
        ' focus back to the box.
        If TXBName.Text.Trim = "" Then
            Me.ErrorMessage.SetError(TXBName, "ورود نوع خودرو اجباری است")
            Result = False
            TXBName.Focus()
        Else
            Me.ErrorMessage.SetError(TXBName, "")
        End If

        Return Result
    End Function

    Private Function CheckRepeat() As Boolean
        Dim Result As Boolean = False
        Dim QryNum As Integer
        Dim db2 As New BasculedbEntities(PrjVariant.EntityConnectionString)

        ' Counts other rows with the same trimmed name; excluding CurID lets an edited row keep
        ' its own name without counting as a duplicate.
        QryNum = (From x In db2.Tbl_TruckType
                 Where x.TruckName = (TXBName.Text.Trim) _
                    And x.ID <> CurID).Count()

        ' With no match the function ends without Return and so yields False, which lets the save
        ' go ahead.
        If QryNum > 0 Then
            MessageBox.Show("خودرو وارد شده تکراری است")
            Result = True
            Return Result
        Else

        End If


    End Function

    Private Sub BTXSave_Click(sender As Object, e As EventArgs) Handles BTXSave.Click
        ' When Owzan is False the save is refused before any checks run.
        If PrjVariant.Owzan = False Then
            MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
        Else

       

        If Checkdata() = False Then
            Exit Sub
        End If

        If CheckRepeat() = True Then
            Exit Sub
        End If

        Try
            ' Val reads the leading digits of the tariff, so "250" becomes 250 and an empty box
            ' becomes 0.
            db.Insert_Update_Tbl_TruckType(CInt(CurID), TXBName.Text.Trim, CLng(Val(TXBTariff.Text)), Output)
            db.SaveChanges()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
            LoadDatagrid()
            ActionObject("Save")


                    ' Runs only after a successful save; any error while closing auxiliaryForm is
                    ' ignored so it is not reported as a save failure.
                    Try
                        PrjVariant.BasicDataSelectedValue = CLng(Output.Value)
                        PrjVariant.UCCancel = False
                        auxiliaryForm.Close()

                    Catch ex As Exception

                    End Try
        Catch ex As Exception
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " & Environment.NewLine & ex.ToString)
        End Try
        End If


    End Sub

    Private Sub BTXExit_Click(sender As Object, e As EventArgs) Handles BTXExit.Click
        ' Removes this control from its host before the auxiliary form is closed and the control
        ' is disposed.
        Me.Parent.Controls.Clear()

        ' The background timer is switched back on only when this screen was not opened from the
        ' receipt form.
        If PrjVariant.EnterBasicDataFromReceiptFormSign = False Then

            PrjVariant.BackGroundTimerEnable = True
        End If
        PrjVariant.UCCancel = True
        auxiliaryForm.Close()
        Me.Dispose()

    End Sub

    Private Sub BTXEdit_Click(sender As Object, e As EventArgs) Handles BTXEdit.Click
        If PrjVariant.UserEditBasicData = False Then
            MessageBox.Show("شما دسترسی لازم جهت ویرایش را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub

        End If
        Dim ID As Integer
        If RGVWare.SelectedRows.Count = 0 Then Exit Sub
        ' Rows whose name is "-" are locked against editing; Delete applies the same rule.
        If RGVWare.SelectedRows(0).Cells("TruckName").Value.ToString = "-" Then
            MessageBox.Show("این گزینه قابل ویرایش نیست")
            Exit Sub
        End If


        ActionObject("Edit")
        ID = BSTruckType.Position
        If ID < 0 Then Exit Sub
        ' CurID is taken from the grid's ID cell, not from the binding position, which serves only
        ' as a guard.
        CurID = CLng(Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString))
        TXBName.Text = RGVWare.SelectedRows(0).Cells("TruckName").Value.ToString
        TXBTariff.Text = RGVWare.SelectedRows(0).Cells("TruckTariff").Value.ToString

    End Sub

   
    Private Sub TXBName_GotFocus(sender As Object, e As EventArgs) Handles TXBTariff.GotFocus, TXBName.GotFocus
        sender.BackColor = Color.Yellow
    End Sub

    Private Sub TXBName_LostFocus(sender As Object, e As EventArgs) Handles TXBTariff.LostFocus, TXBName.LostFocus
        sender.BackColor = Color.White
    End Sub

    Private Sub UCTruckType_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress, TXBName.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Enter moves to the next control, so the form can be filled in from the keyboard.
            SendKeys.Send("{Tab}")
            ' set Handled to True so the Enter key  
            ' press doesn't get passed to the Windows beep.
            e.Handled = True
        End If
    End Sub
    Private Sub TXBTariff_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TXBTariff.KeyPress
        ' Only digits and Backspace reach the tariff box; Enter is also blocked here but still
        ' sends Tab.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            SendKeys.Send("{Tab}")
        End If
    End Sub


    Private Sub BTXNew_Click(sender As Object, e As EventArgs) Handles BTXNew.Click
        ActionObject("New")
    End Sub

    Private Sub BTXCancel_Click(sender As Object, e As EventArgs) Handles BTXCancel.Click
        ActionObject("Cancel")
    End Sub

    Private Sub RGVWare_DoubleClick(sender As Object, e As EventArgs) Handles RGVWare.DoubleClick
        Try
            ' Picks the selected row without editing; if no row is selected, the error is ignored
            ' and the form stays open.
            PrjVariant.BasicDataSelectedValue = CLng(Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString))
            PrjVariant.UCCancel = False
            auxiliaryForm.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTXDelete_Click(sender As Object, e As EventArgs) Handles BTXDelete.Click

        If PrjVariant.UserDeleteBasicData = False Then
            MessageBox.Show("شما دسترسی لازم جهت حذف را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        End If

        If RGVWare.SelectedRows.Count = 0 Then Exit Sub
        If CStr(RGVWare.SelectedRows(0).Cells("TruckName").Value).ToString = "-" Then
            MessageBox.Show("این گزینه قابل حذف نیست")
            Exit Sub
        End If

        If MessageBox.Show("آیا مطمئن به حذف این گزینه از لیست هستید", "توجه", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' CurID is overwritten here, so an edit that is still open would then save against the
            ' deleted ID.
            CurID = CLng(Val(CStr(RGVWare.SelectedRows(0).Cells("ID").Value).ToString))

            Dim db2 As New BasculedbEntities(PrjVariant.EntityConnectionString)
            Try
                db2.Delete_Truck_Tbl_TruckType(CInt(CurID), Output)
                db2.SaveChanges()
                Dim Val = Output.Value
                ' 0 means deleted, so the grid is reloaded; 1, 2 and 3 each give a refusal message
                ' and leave the list unchanged.
                If Val = 0 Then
                    LoadDatagrid()
                    MessageBox.Show("خودروی مورد نظر حذف گردید")
                    ' Called only after a delete that returned 0.
                    db.ResetRecordID()
                ElseIf Val = 1 Then
                    MessageBox.Show("خودروی مورد نظر در لیست قبوض ثبت شده است و امکان حذف وجود ندارد")
                ElseIf Val = 2 Then
                    MessageBox.Show("خودروی مورد نظر در لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")
                ElseIf Val = 3 Then
                    MessageBox.Show("خودروی مورد نظر در لیست قبوض و همچنین لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")
                End If


            Catch ex As Exception
                MessageBox.Show("خطا در حذف رکورد انتخاب شده" & ex.ToString)
            End Try

        End If

    End Sub
End Class
