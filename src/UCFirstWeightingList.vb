Imports System.Data.Entity.Core.EntityClient
Public Class UCFirstWeightingList

    ''' <summary>
    ''' Shows receipts with ReceiptStatusCode 0, highest ID first, matched by UniqeCode when
    ''' PrjVariant.UniqeCodeSign is set and otherwise by LPNumber against PrjVariant.Pelak.
    ''' </summary>
    Private Sub LoadDatagrid()
        Using db = New BasculedbEntities(PrjVariant.EntityConnectionString)
            If PrjVariant.UniqeCodeSign Then
                ' Only the stored UniqeCode is trimmed; PrjVariant.UniqeCode is compared as it
                ' stands.
                Dim ListData = (From x In db.Vw_ReceiptData
                         Where x.UniqeCode.Trim = PrjVariant.UniqeCode And x.ReceiptStatusCode = 0
                         Order By x.ID Descending
                         Select x).ToList
                ' ToList runs the query before End Using disposes the context, so the binding
                ' source holds loaded rows.
                BSReceipt.DataSource = ListData
            Else
                Dim ListData = (From x In db.Vw_ReceiptData
                    Where x.LPNumber = PrjVariant.Pelak And x.ReceiptStatusCode = 0
                    Order By x.ID Descending
                    Select x).ToList
                BSReceipt.DataSource = ListData
            End If
        End Using


    End Sub

    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        ' Only the back button sets UCCancel; choosing a receipt leaves it untouched and reports
        ' the pick through SearchedID.
        PrjVariant.UCCancel = True
        auxiliaryForm.Close()
    End Sub

    Private Sub UCFirstWeightingList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadDatagrid()
    End Sub

    ''' <summary>
    ''' The button and a grid double-click share this handler; both report the selected row through
    ''' SearchedID.
    ''' </summary>
    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click, RGVReceipt.DoubleClick

        Dim rowindex As Integer = BSReceipt.Position
        ' Position is -1 when the query returned no rows.
        If (rowindex < 0) Then
            Exit Sub
        End If
        If Me.RGVReceipt.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        ' Val reads the leading number of the ID text, so "125" gives 125 and non-numeric text
        ' gives 0.
        PrjVariant.SearchedID = Val(Me.RGVReceipt.SelectedRows(0).Cells("ID").Value.ToString)
        auxiliaryForm.Close()

    End Sub

End Class
