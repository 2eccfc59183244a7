''' <summary>
''' Layout, grid columns and buttons are all built in InitializeComponent.
''' </summary>
Public Class UCReceipList
    ''' <summary>
    ''' Shared output parameter named RetID, starting at 0; every delete passes this same object to
    ''' the stored procedure, and the list reloads only when it holds 0 afterwards.
    ''' </summary>
    Dim Output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)

    Private Sub LoadDatagrid()
        ' A new context is made on each call, and ToList reads all rows at once, newest ID first,
        ' so the grid binds to a fixed list that changes only when this runs again.
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        RadGridView2.DataSource = (From x In db.Vw_ReceiptData
                                   Order By x.ID Descending).ToList
    End Sub

    Private Sub UCReceipList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDatagrid()
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        ' Clearing the host panel removes this page from view; the background timer flag is turned
        ' back on before the page disposes itself.
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub

    ''' <summary>New and edit both open the receipt page in this page's place; edit loads the chosen receipt there as the receipt search does.</summary>
    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click, ButtonX4.Click
        If sender Is ButtonX4 Then
            ' Edit needs a selected row and does nothing without one.
            If RadGridView2.SelectedRows.Count = 0 Then Exit Sub
            PrjVariant.SearchedID = CLng(RadGridView2.SelectedRows(0).Cells("ID").Value)
        End If
        ' The parent is kept in a variable first, because clearing its controls removes this page
        ' and leaves its Parent empty.
        Dim PanelMain = Me.Parent
        PanelMain.Controls.Clear()
        Dim UserControl As New UCReceiptOperation
        UserControl.Dock = DockStyle.Fill
        PanelMain.Controls.Add(UserControl)
        If sender Is ButtonX4 Then
            UserControl.TimerCheckPelak.Enabled = False
            UserControl.LoadSearchedReceipt()
        End If
        Me.Dispose()
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' The permission check comes before the selection check, so users without delete rights
        ' are refused even when no row is chosen.
        If PrjVariant.UserDeletRecord = False Then
            MessageBox.Show("شما دسترسی لازم جهت حذف را ندارید . لطفا با مدیر سیستم تماس بگیرید")
            Exit Sub
        End If
        If RadGridView2.SelectedRows.Count = 0 Then Exit Sub
        If MessageBox.Show("آیا مطمئن به حذف این گزینه از لیست هستید", "توجه", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
            Try
                ' Val turns non-numeric ID text into 0 before CInt.
                db.Delete_Tbl_ReceiptData(CInt(Val(RadGridView2.SelectedRows(0).Cells("ID").Value.ToString)), Output)
                db.SaveChanges()
                ' Any value other than 0 shows no message and leaves the grid as it was.
                If Output.Value = 0 Then
                    LoadDatagrid()
                    MessageBox.Show("گزینه مورد نظر حذف گردید")
                End If
            Catch ex As Exception
                MessageBox.Show("خطا در حذف رکورد انتخاب شده" & ex.ToString)
            End Try
        End If
    End Sub

    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click
        ' Removing every filter shows all loaded rows again without reading the database.
        RadGridView2.FilterDescriptors.Clear()
    End Sub

    ''' <summary>Prints the chosen receipt through the receipt page's own printing.</summary>
    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        If RadGridView2.SelectedRows.Count = 0 Then Exit Sub
        ' The receipt page is made only to print and is disposed when Using ends; the format and
        ' direct-print choice come from PrjVariant.
        Using ReceiptPage As New UCReceiptOperation
            ReceiptPage.ReportListGHabzeSandogh(CLng(RadGridView2.SelectedRows(0).Cells("ID").Value), PrjVariant.CurReceiptFormat, PrjVariant.ReceiptDirectPrint)
        End Using
    End Sub
End Class
