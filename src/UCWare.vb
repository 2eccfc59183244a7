' Lets the user list, add, edit, delete and pick goods records in a grid, with every write going
' through stored procedures on the entity context. ActionObject switches the controls between
' modes: New and Edit unlock the input fields and Save, while Save and Cancel lock them again.
' CurID carries the record being worked on from the Edit click through the duplicate check to the
' save, and New sets it to 0. The shared Output parameter receives what each procedure returns:
' after a save it becomes the picked ID, after a delete a status code. Saving or double-clicking a
' row hands an ID back through BasicDataSelectedValue and closes auxiliaryForm.
Imports System.Data.Entity
Imports System.Data.Objects

Public Class UCWare

    ''' <summary>
    ''' Long-lived context used only by the save call; loading, duplicate checks and deletes each
    ''' open their own context.
    ''' </summary>
    Dim db As New BasculedbEntities(EntityConnectionString)

    Dim CurID As Long = 0
    ''' <summary>
    ''' Filled by Insert_Update_Tbl_Ware and Delete_Ware_Tbl_Ware. Both calls reuse this one object,
    ''' so its value reflects only the last call made.
    ''' </summary>
    Dim Output As New ObjectParameter("RetID", 0)

    Private Sub LoadDatagrid()
        ' A fresh context on each load keeps the grid from showing entities the field context
        ' already holds from earlier queries.
        Dim db As New BasculedbEntities(EntityConnectionString)
        ' Highest ID first, so the newest record appears at the top of the grid.
        Dim List = db.Tbl_Ware.OrderByDescending(Function(x) x.ID).ToList
        BSWare.DataSource = List
    End Sub

    ''' <summary>
    ''' Unknown action names fall through the Select and change nothing.
    ''' </summary>
    Private Sub ActionObject(ByVal ActionName As String)
        Select Case ActionName
            Case "New"
                BTXNew.Enabled = False
                BTXEdit.Enabled = False
                BTXDelete.Enabled = False
                BTXSave.Enabled = True

                TXBName.Enabled = True
                TXBPrice.Enabled = True
                CBXUnit.Enabled = True
                TXBRemark.Enabled = True

                TXBName.Text = ""
                TXBPrice.Text = "0"
                TXBRemark.Text = ""

                TXBName.Focus()
                ErrorMessage.Clear()
                ' The duplicate check and the save both read CurID, so it must be reset here for
                ' the new record.
                CurID = 0
            Case "Edit"
                BTXNew.Enabled = False
                BTXEdit.Enabled = False
                BTXDelete.Enabled = False
                BTXSave.Enabled = True

                TXBName.Enabled = True
                TXBPrice.Enabled = True
                CBXUnit.Enabled = True
                TXBRemark.Enabled = True

                TXBName.Focus()
                ErrorMessage.Clear()
            Case "Save"
                BTXNew.Enabled = True
                BTXEdit.Enabled = True
                BTXDelete.Enabled = True
                BTXSave.Enabled = False

                TXBName.Enabled = False
                TXBPrice.Enabled = False
                CBXUnit.Enabled = False
                TXBRemark.Enabled = False

                BTXNew.Focus()
                ErrorMessage.Clear()

            Case "Cancel"
                BTXNew.Enabled = True
                BTXEdit.Enabled = True
                BTXDelete.Enabled = True
                BTXSave.Enabled = False

                TXBName.Enabled = False
                TXBPrice.Enabled = False
                CBXUnit.Enabled = False
                TXBRemark.Enabled = False

                TXBName.Text = ""
                TXBPrice.Text = "0"
                TXBRemark.Text = ""

                BTXNew.Focus()
                ErrorMessage.Clear()

        End Select
    End Sub

    Private Sub UCWare_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadDatagrid()
        EnglishtoFarsiLanguageSwitch()

        ' The price can be typed only for these three plan values; under any other plan the field
        ' stays read-only.
        If SoftPlan = "Stplan" Or SoftPlan = "Adplan" Or SoftPlan = "Geplan" Then
            TXBPrice.ReadOnly = False
        Else
            TXBPrice.ReadOnly = True
        End If

        BTXNew.Focus()

    End Sub
    ''' <summary>
    ''' Starts from True and clears it on each failed field, so all empty fields get their error
    ''' marks in a single pass, not just the first.
    ''' </summary>
    Private Function Checkdata() As Boolean
        Checkdata = True

        If TXBName.Text.Trim = "" Then
            ErrorMessage.SetError(TXBName, "ورود نام کالا اجباری است")
            Checkdata = False
            TXBName.Focus()
        Else
            ErrorMessage.SetError(TXBName, "")
        End If

        If TXBPrice.Text.Trim = "" Then
            ErrorMessage.SetError(TXBPrice, "ورود قیمت کالا اجباری است")
            Checkdata = False
        End If

        If CBXUnit.Text.Trim = "" Then
            ErrorMessage.SetError(CBXUnit, "ورود واحد کالا اجباری است")
            Checkdata = False
        End If

    End Function
    ''' <summary>
    ''' Returns True only on a duplicate. Otherwise it reaches End Function and returns the default
    ''' False.
    ''' </summary>
    Private Function CheckRepeat() As Boolean
        Dim CountRow As Integer
        Dim BoolVar As Boolean = False
        Dim db As New BasculedbEntities(EntityConnectionString)

        ' Excluding CurID lets an edited record keep its own name. For example, when row 7 named
        ' "Sand" is edited, only a different row named "Sand" counts.
        CountRow = (From x In db.Tbl_Ware Where x.WareName = TXBName.Text.Trim And x.ID <> CurID).Count

        If CountRow > 0 Then
            MessageBox.Show("کالای وارد شده تکراری است")
            BoolVar = True
            Return BoolVar
        End If

    End Function
    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        ' The save is refused until the Owzan flag is set.
        If Owzan = False Then
            MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
            Exit Sub
        End If
        If Checkdata() = False Then
            Exit Sub
        End If
        ' Runs after Checkdata, so the name it compares is already known to be non-empty.
        If CheckRepeat() = True Then
            Exit Sub
        End If

        Try
            ' Val reads the leading number from the price text. CurID is 0 for a new record and
            ' the grid row's ID for an edited one.
            db.Insert_Update_Tbl_Ware(CurID, TXBName.Text.Trim, Val(TXBPrice.Text), CBXUnit.Text.Trim, TXBRemark.Text.Trim, Output)
            db.SaveChanges()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")

            LoadDatagrid()
            ActionObject("Save")
            ' A separate Try, so if closing auxiliaryForm fails the data still counts as saved and
            ' the failure goes only to the debug output.
            Try
                BasicDataSelectedValue = Output.Value
                UCCancel = False
                auxiliaryForm.Close()
            Catch ex As Exception
                Debug.Print(ex.Message)
            End Try
        Catch ex As Exception
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " & Environment.NewLine & ex.ToString)
        End Try
    End Sub

    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        ' Removes this control from its host before the flags are set and the control is disposed.
        Me.Parent.Controls.Clear()

        If EnterBasicDataFromReceiptFormSign = False Then
            BackGroundTimerEnable = True
        End If

        ' Tells whoever opened auxiliaryForm that nothing was picked, the opposite of the save and
        ' double-click paths.
        UCCancel = True
        auxiliaryForm.Close()
        Me.Dispose()
    End Sub

    Private Sub BTXEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXEdit.Click
        If UserEditBasicData = False Then
            MessageBox.Show("شما دسترسی لازم جهت ویرایش را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        ElseIf RGVWare.SelectedRows.Count = 0 Then
            Exit Sub
        ElseIf RGVWare.SelectedRows(0).Cells("WareName").Value.ToString = "-" Then
            MessageBox.Show("این گزینه قابل ویرایش نیست")
            Exit Sub
        End If

        ' The mode switch runs first and leaves the text fields untouched, so the values filled in
        ' below stay in place.
        ActionObject("Edit")
        CurID = Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString)
        TXBName.Text = RGVWare.SelectedRows(0).Cells("WareName").Value.ToString
        TXBPrice.Text = RGVWare.SelectedRows(0).Cells("WarePrice").Value.ToString
        CBXUnit.Text = RGVWare.SelectedRows(0).Cells("WareUnit").Value.ToString
        TXBRemark.Text = RGVWare.SelectedRows(0).Cells("WareRemark").Value.ToString
    End Sub

    Private Sub TXBName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBName.GotFocus, TXBPrice.GotFocus, CBXUnit.GotFocus, TXBRemark.GotFocus
        sender.BackColor = Color.Yellow
    End Sub
    Private Sub TXBName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBName.LostFocus, TXBPrice.LostFocus, CBXUnit.LostFocus, TXBRemark.LostFocus
        sender.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' TXBPrice is left out of this list because its own handler deals with Return.
    ''' </summary>
    Private Sub UCWare_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress, TXBName.KeyPress, CBXUnit.KeyPress, TXBRemark.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            SendKeys.Send("{Tab}")
            e.Handled = True
        End If
    End Sub
    Private Sub TXBPrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBPrice.KeyPress
        ' Only digits and Backspace pass. Return is blocked here too and only moves focus.
        If (Not IsNumeric(e.KeyChar)) And (e.KeyChar <> Convert.ToChar(Keys.Back)) Then
            e.Handled = True
        End If
        ' The Tab is sent even though the key was already marked handled above, so Return still
        ' moves on to the next field.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            SendKeys.Send("{Tab}")
        End If
    End Sub
    Private Sub BTXNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXNew.Click
        ActionObject("New")
    End Sub
    Private Sub BTXCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXCancel.Click
        ActionObject("Cancel")
    End Sub
    ''' <summary>
    ''' Leaving the last input field jumps straight to Save, whatever control the tab order would
    ''' pick next.
    ''' </summary>
    Private Sub TXBRemark_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBRemark.Leave
        BTXSave.Focus()
    End Sub
    ''' <summary>
    ''' With no row selected, the index throws and is caught, so nothing is picked and auxiliaryForm
    ''' stays open.
    ''' </summary>
    Private Sub RGVWare_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RGVWare.DoubleClick
        Try
            BasicDataSelectedValue = Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString)
            UCCancel = False
            auxiliaryForm.Close()
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
    End Sub

    Private Sub BTXDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXDelete.Click
        If UserDeleteBasicData = False Then
            MessageBox.Show("شما دسترسی لازم جهت حذف را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        ElseIf RGVWare.SelectedRows.Count = 0 Then
            Exit Sub
        ElseIf RGVWare.SelectedRows(0).Cells("WareName").Value.ToString = "-" Then
            MessageBox.Show("این گزینه قابل حذف نیست")
            Exit Sub
        End If


        ' CurID is overwritten only when the user confirms the delete.
        If MessageBox.Show("آیا مطمئن به حذف این گزینه از لیست هستید", "توجه", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            CurID = Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString)

            Dim db As New BasculedbEntities(EntityConnectionString)

            Try
                db.Delete_Ware_Tbl_Ware(CurID, Output)
                db.SaveChanges()

                ' 0 means the record was deleted. 1, 2 and 3 mean it is still used in receipts, in
                ' quick receipts, or in both, so it stays. Any other value shows nothing.
                Select Case Output.Value
                    Case 0
                        LoadDatagrid()
                        MessageBox.Show("کالای مورد نظر حذف گردید")
                        ' Called only after a delete that succeeded, once the grid has been
                        ' reloaded.
                        db.ResetRecordID()
                    Case 1
                        MessageBox.Show("کالای مورد نظر در لیست قبوض ثبت شده است و امکان حذف وجود ندارد")
                    Case 2
                        MessageBox.Show("کالای مورد نظر در لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")
                    Case 3
                        MessageBox.Show("کالای مورد نظر در لیست قبوض و همچنین لیست قبض سریع ثبت شده است و امکان حذف وجود ندارد")
                End Select
            Catch ex As Exception
                MessageBox.Show("خطا در حذف رکورد انتخاب شده" & ex.ToString)
            End Try
        End If

    End Sub
End Class
