''' <summary>Ware evaluation groups (name and price), kept like the other basic-data pages.</summary>
Public Class UCWareEvaluationGroup

    Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
    Dim CurID As Long = 0
    Dim Output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)

    Private Sub LoadDatagrid()
        Dim db2 As New BasculedbEntities(PrjVariant.EntityConnectionString)
        BSWareEvaluationGroups.DataSource = (From x In db2.Tbl_WareEvaluationGroups
                                             Order By x.ID Descending).ToList
    End Sub

    Private Sub ActionObject(ActionName As String)
        Select Case ActionName
            Case "New", "Edit"
                BTXNew.Enabled = False
                BTXEdit.Enabled = False
                BTXSave.Enabled = True
                TXBGroup.Enabled = True
                TXBPrice.Enabled = True
                If ActionName = "New" Then
                    TXBGroup.Text = ""
                    TXBPrice.Text = "0"
                    CurID = 0
                End If
                TXBGroup.Focus()
                ErrorMessage.Clear()
            Case "Save", "Cancel"
                BTXNew.Enabled = True
                BTXEdit.Enabled = True
                BTXSave.Enabled = False
                TXBGroup.Enabled = False
                TXBPrice.Enabled = False
                If ActionName = "Cancel" Then
                    TXBGroup.Text = ""
                    TXBPrice.Text = "0"
                End If
                BTXNew.Focus()
                ErrorMessage.Clear()
        End Select
    End Sub

    Private Sub UCWareEvaluationGroup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDatagrid()
        Me.BTXNew.Focus()
        EnglishtoFarsiLanguageSwitch()
    End Sub

    Private Function Checkdata() As Boolean
        If TXBGroup.Text.Trim = "" Then
            Me.ErrorMessage.SetError(TXBGroup, "ورود نام گروه ارزیابی اجباری است")
            TXBGroup.Focus()
            Return False
        End If
        Me.ErrorMessage.SetError(TXBGroup, "")
        Return True
    End Function

    Private Function CheckRepeat() As Boolean
        Dim db2 As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim GroupName As String = TXBGroup.Text.Trim
        If (From x In db2.Tbl_WareEvaluationGroups Where x.WareEvaluationGroup = GroupName And x.ID <> CurID).Count() > 0 Then
            MessageBox.Show("گروه ارزیابی وارد شده تکراری است")
            Return True
        End If
        Return False
    End Function

    Private Sub BTXSave_Click(sender As Object, e As EventArgs) Handles BTXSave.Click
        If PrjVariant.Owzan = False Then
            MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
            Exit Sub
        End If
        If Checkdata() = False OrElse CheckRepeat() = True Then
            Exit Sub
        End If
        Try
            db.Insert_Update_Tbl_WareEvaluationGroups(CInt(CurID), TXBGroup.Text.Trim, CLng(Val(TXBPrice.Text)), Output)
            db.SaveChanges()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
            LoadDatagrid()
            ActionObject("Save")
        Catch ex As Exception
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " & Environment.NewLine & ex.ToString)
        End Try
    End Sub

    Private Sub BTXExit_Click(sender As Object, e As EventArgs) Handles BTXExit.Click
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub

    Private Sub BTXEdit_Click(sender As Object, e As EventArgs) Handles BTXEdit.Click
        If PrjVariant.UserEditBasicData = False Then
            MessageBox.Show("شما دسترسی لازم جهت ویرایش را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        End If
        If RGVWare.SelectedRows.Count = 0 Then Exit Sub
        ActionObject("Edit")
        CurID = CLng(Val(RGVWare.SelectedRows(0).Cells("ID").Value.ToString))
        TXBGroup.Text = RGVWare.SelectedRows(0).Cells("WareEvaluationGroup").Value.ToString
        TXBPrice.Text = RGVWare.SelectedRows(0).Cells("WareEvaluationPrice").Value.ToString
    End Sub

    Private Sub BTXNew_Click(sender As Object, e As EventArgs) Handles BTXNew.Click
        ActionObject("New")
    End Sub

    Private Sub BTXCancel_Click(sender As Object, e As EventArgs) Handles BTXCancel.Click
        ActionObject("Cancel")
    End Sub

    Private Sub TXBGroup_GotFocus(sender As Object, e As EventArgs) Handles TXBPrice.GotFocus, TXBGroup.GotFocus
        sender.BackColor = Color.Yellow
    End Sub

    Private Sub TXBGroup_LostFocus(sender As Object, e As EventArgs) Handles TXBPrice.LostFocus, TXBGroup.LostFocus
        sender.BackColor = Color.White
    End Sub

    Private Sub UCWareEvaluationGroup_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress, TXBGroup.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            SendKeys.Send("{Tab}")
            e.Handled = True
        End If
    End Sub

    Private Sub TXBPrice_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TXBPrice.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            SendKeys.Send("{Tab}")
        End If
    End Sub
End Class
