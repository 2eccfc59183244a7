''' <summary>
''' Backup settings: the folder and the backup-on-exit flag that MainForm reads into BackupPath and
''' BackupAuto, and the backup period, all in the settings row (Update_Backup_Tbl_SoftwareSeting).
''' </summary>
Public Class UCBackup
    ''' <summary>
    ''' ID of the settings row read at load; Save passes it back with CInt as the row to update, so
    ''' the page always writes the row it showed.
    ''' </summary>
    Private CurID As Long = 0
    ''' <summary>
    ''' Output parameter named RetID, handed to the update procedure on every save.
    ''' </summary>
    Dim Output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)

    ''' <summary>
    ''' Only the first row of Tbl_SoftwareSeting is used; if the table is empty, FirstOrDefault
    ''' returns Nothing and reading BackupDestination throws.
    ''' </summary>
    Private Sub UCBackup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Dc As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim Data As Tbl_SoftwareSeting = Dc.Tbl_SoftwareSeting().FirstOrDefault()
        TXBBackupPath.Text = Data.BackupDestination
        ' The stored period is converted to text implicitly, so the box shows it as digits, for
        ' example 7 as "7".
        TXBBackupPeriod.Text = Data.BackupPeriod
        CBXAutoBackup.Checked = Data.AutoBackup
        CurID = Data.ID
    End Sub

    ''' <summary>
    ''' The sender is late-bound, so this handler works for any control that has a BackColor.
    ''' </summary>
    Private Sub TXBBackupPeriod_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBBackupPeriod.GotFocus
        sender.BackColor = Color.Yellow
    End Sub
    Private Sub TXBBackupPeriod_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBBackupPeriod.LostFocus
        sender.BackColor = Color.White
    End Sub
    Private Sub TXBBackupPeriod_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBBackupPeriod.KeyPress
        ' Only digits and Backspace get through. Enter is not numeric, so it is marked handled and
        ' inserts nothing.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
        ' Enter only moves focus to the next control in tab order.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

    Private Sub BTXBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXBrowse.Click
        Dim FolderDialog As New FolderBrowserDialog
        ' The dialog opens on the current path; cancelling leaves the box unchanged.
        FolderDialog.SelectedPath = TXBBackupPath.Text
        If FolderDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            TXBBackupPath.Text = FolderDialog.SelectedPath
        End If
    End Sub

    Private Function Checkdata() As Boolean
        ' Both checks always run, so both errors can show at once; the result is False if either
        ' fails.
        Checkdata = True
        ' The exit backup needs a folder; without the flag the folder may stay empty.
        If CBXAutoBackup.Checked And TXBBackupPath.Text.Trim = "" Then
            ErrorMessage.SetError(TXBBackupPath, "لطفا مسير پشتيبان گيري از اطلاعات را انتخاب نمائيد")
            Checkdata = False
        Else
            ErrorMessage.SetError(TXBBackupPath, "")
        End If
        ' A blank period would make CInt throw in Save, so it is stopped here.
        If TXBBackupPeriod.Text.Trim = "" Then
            ErrorMessage.SetError(TXBBackupPeriod, "ورود دوره پشتیبان گیری اجباری است")
            Checkdata = False
            TXBBackupPeriod.Focus()
        Else
            ErrorMessage.SetError(TXBBackupPeriod, "")
        End If
    End Function

    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        ' Save stops here while PrjVariant.Owzan is False, before any validation.
        If PrjVariant.Owzan = False Then
            MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
            Return
        End If
        If Not Checkdata() Then
            Exit Sub
        End If
        Try
            Dim DC As New BasculedbEntities(PrjVariant.EntityConnectionString)
            ' The period text is converted with CInt, for example "30" becomes 30, and it is
            ' written together with the trimmed path and the flag to the row CurID.
            DC.Update_Backup_Tbl_SoftwareSeting(CInt(CurID), TXBBackupPath.Text.Trim, CInt(TXBBackupPeriod.Text), CBXAutoBackup.Checked, Output)
            DC.SaveChanges()
            ' The exit of this session already uses the saved values.
            PrjVariant.BackupPath = TXBBackupPath.Text.Trim
            PrjVariant.BackupAuto = CBXAutoBackup.Checked
            ErrorMessage.Clear()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
        Catch ex As Exception
            ' On any failure the message includes the full exception text, and the PrjVariant
            ' values above stay unchanged.
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " + Environment.NewLine + ex.ToString)
        End Try
    End Sub

    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        ' Clearing the parent's controls removes this page, after which Parent is Nothing, so this
        ' step has to come before Dispose.
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub
End Class
