' Provides a Telerik-based editor for the origin/destination list, stored in
' Tbl_OriginDestination. The grid is filled through BSOriginDestination, and ActionObject switches
' the buttons and name box between browse mode and edit mode. Saving first checks for a blank or
' duplicate name, then calls a stored procedure keyed by CurID. Deleting uses another procedure
' whose status code picks the message to show. Saving or double-clicking a row passes an ID back
' through PrjVariant and closes auxiliaryForm.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Public Class UCOriginDestination
    ''' <summary>
    ''' Long-lived context used for saving and for ResetRecordID; reads use fresh contexts instead.
    ''' </summary>
    Private db As New BasculedbEntities(PrjVariant.EntityConnectionString)
    ''' <summary>
    ''' Zero means the next save inserts a new row; any other value is the ID of the row being
    ''' edited. CheckRepeat also uses it to exclude that row.
    ''' </summary>
    Private CurID As Long = 0
    ''' <summary>
    ''' Shared output parameter for both procedures: after a save it holds the returned row ID,
    ''' after a delete a status code.
    ''' </summary>
    Private Output As New System.Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
    Private Sub LoadDatagrid()
        ' A new context per load means the query hits the database rather than entities already
        ' tracked by an older context; rows are listed newest ID first.
        Dim LocalDB As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim query = LocalDB.Tbl_OriginDestination.OrderByDescending(Function(x) x.ID).ToList
        BSOriginDestination.DataSource = query
    End Sub
    ''' <summary>
    ''' Only the four listed names have an effect; any other string changes nothing. "Edit" leaves
    ''' TXBName.Text alone because BTXEdit_Click fills it afterwards.
    ''' </summary>
    Private Sub ActionObject(ByVal ActionName As String)
        Select Case ActionName
            Case "New"
                Me.BTXNew.Enabled = False
                Me.BTXEdit.Enabled = False
                Me.BTXDelete.Enabled = False
                Me.BTXSave.Enabled = True
                Me.TXBName.Enabled = True
                Me.TXBName.Text = ""
                Me.TXBName.Focus()
                Me.ErrorMessage.Clear()
                ' Resetting to zero makes the next save an insert.
                CurID = 0
            Case "Edit"
                Me.BTXNew.Enabled = False
                Me.BTXEdit.Enabled = False
                Me.BTXDelete.Enabled = False
                Me.BTXSave.Enabled = True
                Me.TXBName.Enabled = True

                Me.TXBName.Focus()
                Me.ErrorMessage.Clear()
            Case "Save"
                Me.BTXNew.Enabled = True
                Me.BTXEdit.Enabled = True
                Me.BTXDelete.Enabled = True
                Me.BTXSave.Enabled = False
                Me.TXBName.Enabled = False

                Me.BTXNew.Focus()
                Me.ErrorMessage.Clear()


            Case "Cancel"
                Me.BTXNew.Enabled = True
                Me.BTXEdit.Enabled = True
                Me.BTXDelete.Enabled = True
                Me.BTXSave.Enabled = False
                Me.TXBName.Enabled = False
                Me.TXBName.Text = ""
                Me.BTXNew.Focus()
                Me.ErrorMessage.Clear()

        End Select
    End Sub
    Private Sub UCOriginDestination_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call LoadDatagrid()
        Me.BTXNew.Focus()
        EnglishtoFarsiLanguageSwitch()
    End Sub
    Private Function Checkdata() As Boolean
        Dim id As Boolean = True
        ' Trim makes a name of only spaces count as empty.
        If TXBName.Text.Trim = "" Then
            Me.ErrorMessage.SetError(Me.TXBName, "ورود نام مبدا/مقصد اجباری است")
            id = False
            Me.TXBName.Focus()
        Else
            ' An empty string clears the error icon left by an earlier failed check.
            Me.ErrorMessage.SetError(Me.TXBName, "")
        End If
        Return id
    End Function
    Private Function CheckRepeat() As Boolean
        Dim err As Boolean = False
        Dim LocalDB As New BasculedbEntities(PrjVariant.EntityConnectionString)

        Dim i As Integer
        ' Compares the trimmed name against every row except CurID. For example, re-saving row 5
        ' with its unchanged name counts 0, because row 5 is excluded.
        i = (From x In LocalDB.Tbl_OriginDestination
             Where x.OriginDestinationName = TXBName.Text.Trim
             Where x.ID <> CurID
             Select x).Count
        If i > 0 Then
            MessageBox.Show("نام وارد شده تکراری است")
            err = True
            ' With no duplicate, execution falls off the end and the function returns the Boolean
            ' default, False.
            Return err
        End If
    End Function
    Private Sub BTXSave_Click(sender As Object, e As EventArgs) Handles BTXSave.Click
        ' Saving is blocked until this PrjVariant flag is set.
        If PrjVariant.Owzan = False Then
            MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
            Exit Sub
        End If
        If Checkdata() = False Then Exit Sub
        If CheckRepeat() = True Then Exit Sub
        Try
            ' CurID is narrowed with CInt to fit the procedure's integer parameter.
            db.Insert_Update_Tbl_OriginDestination(CInt(CurID), TXBName.Text.Trim, Output)
            db.SaveChanges()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
            Call LoadDatagrid()
            Call ActionObject("Save")
            ' Inner Try: when no auxiliaryForm host is available, the error is swallowed, so a
            ' completed save still ends normally.
            Try
                ' Hands the saved row's ID to the caller through the output parameter.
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
        ' Removes this control from its host before disposing it.
        Me.Parent.Controls.Clear()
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
        ' Nothing happens without a selected row.
        If Me.RGVWare.SelectedRows.Count = 0 Then Exit Sub
        ' Rows named "-" are protected from editing; the delete handler applies the same rule.
        If Me.RGVWare.SelectedRows(0).Cells("OriginDestinationName").Value.ToString = "-" Then
            MessageBox.Show("این گزینه قابل ویرایش نیست")
            Exit Sub
        End If
        Call ActionObject("Edit")
        Dim RowNumber As Integer
        RowNumber = BSOriginDestination.Position
        If RowNumber < 0 Then
            Exit Sub
        End If
        ' Val reads the leading numeric part of the cell text, so the ID becomes CurID for the
        ' update path.
        CurID = Val(Me.RGVWare.SelectedRows(0).Cells("ID").Value.ToString)
        Me.TXBName.Text = Me.RGVWare.SelectedRows(0).Cells("OriginDestinationName").Value.ToString

    End Sub
    Private Sub TXBName_GotFocus(sender As Object, e As EventArgs) Handles TXBName.GotFocus
        sender.BackColor = Color.Yellow
    End Sub
    Private Sub TXBName_LostFocus(sender As Object, e As EventArgs) Handles TXBName.LostFocus
        sender.BackColor = Color.White
    End Sub
    Private Sub UCOriginDestination_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress, TXBName.KeyPress

        ' Enter moves focus like Tab, and marking the key handled stops it being processed
        ' further.
        If e.KeyChar = ChrW(Keys.Return) Then
            SendKeys.Send("{Tab}")
            e.Handled = True
        End If
    End Sub
    Private Sub BTXNew_Click(sender As Object, e As EventArgs) Handles BTXNew.Click
        Call ActionObject("New")
    End Sub
    Private Sub BTXCancel_Click(sender As Object, e As EventArgs) Handles BTXCancel.Click
        Call ActionObject("Cancel")
    End Sub
    Private Sub RGVWare_DoubleClick(sender As Object, e As EventArgs) Handles RGVWare.DoubleClick
        Try
            ' Any failure, such as double-clicking with no selected row, is silently ignored.
            PrjVariant.BasicDataSelectedValue = Val(Me.RGVWare.SelectedRows(0).Cells("ID").Value.ToString)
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
        If Me.RGVWare.SelectedRows.Count = 0 Then Exit Sub
        If Me.RGVWare.SelectedRows(0).Cells("OriginDestinationName").Value.ToString = "-" Then
            MessageBox.Show("این گزینه قابل حذف نیست")
            Exit Sub
        End If
        If MessageBox.Show("آیا مطمئن به حذف این گزینه از لیست هستید", "توجه", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' Overwrites CurID with the row being deleted.
            CurID = Val(Me.RGVWare.SelectedRows(0).Cells("ID").Value.ToString)
            Dim LocalDB As New BasculedbEntities(PrjVariant.EntityConnectionString)
            Dim result As Object
            Try
                LocalDB.Delete_OD_Tbl_OriginDestination(CInt(CurID), Output)
                LocalDB.SaveChanges()
                result = Output.Value

                ' Status 0 means the row was removed, so the grid is reloaded. Codes 1, 2 and 3
                ' each show a different refusal message. Any other value shows nothing.
                If result = 0 Then
                    LoadDatagrid()
                    MessageBox.Show("گزینه مورد نظر حذف گردید")
                    ' Runs on the long-lived context after a successful delete.
                    db.ResetRecordID()

                ElseIf result = 1 Then
                    MessageBox.Show("گزینه مورد نظر در لیست قبوض ثبت شده است و امکان حذف وجود ندارد")
                ElseIf result = 2 Then
                    MessageBox.Show("گزینه مورد نظر در لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")
                ElseIf result = 3 Then
                    MessageBox.Show("گزینه مورد نظر در لیست قبوض و همچنین لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")
                End If
            Catch ex As Exception
                MessageBox.Show("خطا در حذف رکورد انتخاب شده" & ex.ToString)
            End Try
        End If
    End Sub
End Class
