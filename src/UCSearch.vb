''' <summary>
''' Receipt search shown in auxiliaryForm: every receipt, narrowed with the grid's filter row; the chosen
''' receipt's ID goes back through PrjVariant.SearchedID, and the back button sets PrjVariant.UCCancel.
''' </summary>
Public Class UCSearch

    Private Sub UCSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim db = New BasculedbEntities(PrjVariant.EntityConnectionString)
        BSReceipt.DataSource = (From x In db.Vw_ReceiptData Order By x.ID Descending Select x).ToList
    End Sub

    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        PrjVariant.UCCancel = True
        auxiliaryForm.Close()
    End Sub

    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click, RGVReceipt.DoubleClick
        If Me.RGVReceipt.SelectedRows.Count = 0 Then Exit Sub
        PrjVariant.SearchedID = Val(Me.RGVReceipt.SelectedRows(0).Cells("ID").Value.ToString)
        auxiliaryForm.Close()
    End Sub

End Class
