''' <summary>
''' Lists the receipts whose date falls between a start box and an end box, and sums the listed rows
''' into labels. On load, both boxes get tarikh.TarikhRuz and the grid fills. After that, any edit
''' to either box reloads the grid once both dates pass CheckTarikh. When the grid's rows change,
''' the rows are summed into import and export weight and price totals, their balances and a tariff
''' total.
''' </summary>
Public Class UCFinancial

    Private Sub LoadDatagrid()
        Using dbcontext As New BasculedbEntities(PrjVariant.EntityConnectionString)
            ' Each call opens a new context and replaces the binding source's list. Both bounds
            ' are inclusive, and the highest ID comes first.
            Dim lstR = dbcontext.Vw_ReceiptData.Where(Function(x) x.ReceiptDate <= MTBEnd.Text).Where(Function(y) y.ReceiptDate >= MTBStart.Text).OrderByDescending(Function(x) x.ID).ToList
            BSReceipts.DataSource = lstR
        End Using
    End Sub

    ''' <summary>
    ''' The load handler and the date-change handler both use this one instance.
    ''' </summary>
    Dim tarikh As New TarikhShamsi

    Private Sub UCFinancial_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each assignment raises the TextChanged handler, so the grid may already reload here,
        ' before the explicit call below.
        MTBStart.Text = tarikh.TarikhRuz

        MTBEnd.Text = tarikh.TarikhRuz
        LoadDatagrid()
    End Sub

    Private Sub RGVWare_FilterChanged(sender As Object, e As Telerik.WinControls.UI.GridViewCollectionChangedEventArgs) Handles RGVWare.FilterChanged

    End Sub

    Private Sub RGVWare_CellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RGVWare.CellFormatting

    End Sub

    Private Sub RGVWare_RowFormatting(sender As Object, e As Telerik.WinControls.UI.RowFormattingEventArgs) Handles RGVWare.RowFormatting

    End Sub

    Private Sub BTXExit_Click(sender As Object, e As EventArgs) Handles BTXExit.Click
        ' This removes this screen from its host, turns the background timer back on and releases
        ' the screen.
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub

    Private Sub MTBEnd_TextChanged(sender As Object, e As EventArgs) Handles MTBEnd.TextChanged, MTBStart.TextChanged

        ' Both dates must pass, so a half-typed date never triggers a query.
        If tarikh.CheckTarikh(MTBStart.Text) And tarikh.CheckTarikh(MTBEnd.Text) Then
            LoadDatagrid()
        End If
    End Sub

    Private Sub RGVWare_RowsChanging(sender As Object, e As Telerik.WinControls.UI.GridViewCollectionChangingEventArgs) Handles RGVWare.RowsChanging
    End Sub


    Private Sub RGVWare_RowsChanged(sender As Object, e As Telerik.WinControls.UI.GridViewCollectionChangedEventArgs) Handles RGVWare.RowsChanged
        Dim exFW, exFP, imFW, imFP, tt As Int64

        For i As Integer = 0 To RGVWare.ChildRows.Count - 1 Step 1

            ' A true OperateTypeCode counts the row as import; any other value counts it as
            ' export.
            If CBool(RGVWare.ChildRows.Item(i).Cells("OperateTypeCode").Value.ToString) Then
                ' Val returns 0 for text with no leading number, so that row adds nothing.
                imFW += Val(RGVWare.ChildRows.Item(i).Cells("FinalWeight").Value.ToString)
                imFP += Val(RGVWare.ChildRows.Item(i).Cells("FinalPrice").Value.ToString)
            Else
                exFW += Val(RGVWare.ChildRows.Item(i).Cells("FinalWeight").Value.ToString)
                exFP += Val(RGVWare.ChildRows.Item(i).Cells("FinalPrice").Value.ToString)

            End If

            tt += Val(RGVWare.ChildRows.Item(i).Cells("TotalTariff").Value.ToString)


        Next

        LBLImpFinalWeight.Text = imFW.ToString
        ' N0 adds group separators and drops decimals, so 1234567 shows as "1,234,567" where the
        ' group separator is a comma.
        LBLImpFinalWeight.Text = String.Format("{0:N0}", Double.Parse(LBLImpFinalWeight.Text.Replace(",", "")))
        LBLExpFinalWeight.Text = exFW.ToString
        LBLExpFinalWeight.Text = String.Format("{0:N0}", Double.Parse(LBLExpFinalWeight.Text.Replace(",", "")))
        ' The balance is import minus export, so 3000 in and 5000 out shows -2,000.
        LBLFinalWeightBalance.Text = imFW - exFW
        LBLFinalWeightBalance.Text = String.Format("{0:N0}", Double.Parse(LBLFinalWeightBalance.Text.Replace(",", "")))
        LBLImpFinalPrice.Text = imFP.ToString
        LBLImpFinalPrice.Text = String.Format("{0:N0}", Double.Parse(LBLImpFinalPrice.Text.Replace(",", "")))
        LBLExpFinalPrice.Text = exFP.ToString
        LBLExpFinalPrice.Text = String.Format("{0:N0}", Double.Parse(LBLExpFinalPrice.Text.Replace(",", "")))
        LBLFinalPriceBalance.Text = imFP - exFP
        LBLFinalPriceBalance.Text = String.Format("{0:N0}", Double.Parse(LBLFinalPriceBalance.Text.Replace(",", "")))

        LBLTotalTariff.Text = tt.ToString
        LBLTotalTariff.Text = String.Format("{0:N0}", Double.Parse(LBLTotalTariff.Text.Replace(",", "")))

    End Sub

End Class
