''' <summary>
''' The gate settings page: the gate's serial port name, which UCGaugeControl loads into
''' PrjVariant.GateControlPort.
''' </summary>
Public Class UCGateControl
    ''' <summary>
    ''' ID of the port settings row read at load; Save updates that row.
    ''' </summary>
    Private CurID As Long = 0
    Dim Output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
    Private Sub TXBGateControlPort_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBGateControlPort.GotFocus
        sender.BackColor = Color.Yellow
    End Sub
    Private Sub TXBGateControlPort_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBGateControlPort.LostFocus
        sender.BackColor = Color.White
    End Sub

    Private Sub UCGateControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Data As Tbl_PortSeting
        Dim Dc As New BasculedbEntities(PrjVariant.EntityConnectionString)
        ' Only the first row of Tbl_PortSeting is used; the stored port name is trimmed for
        ' display.
        Data = Dc.Tbl_PortSeting().FirstOrDefault()
        TXBGateControlPort.Text = Data.GateControlPort.Trim()
        CurID = Data.ID
    End Sub

    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        Dim DC As New BasculedbEntities(PrjVariant.EntityConnectionString)
        ' A blank or space-only port name shows an error, takes focus and stops the save.
        If TXBGateControlPort.Text.Trim = "" Then
            ErrorMessage.SetError(TXBGateControlPort, "ورود نام پورت سریال راه بند الزامی است")
            TXBGateControlPort.Focus()
            Exit Sub
        End If
        Try
            ' Only the gate port of the row CurID is written, as trimmed text.
            DC.Update_GatePort_Tbl_PortSeting(CInt(CurID), TXBGateControlPort.Text.Trim, Output)
            DC.SaveChanges()
            ErrorMessage.Clear()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
        Catch ex As Exception
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " + Environment.NewLine + ex.ToString)
        End Try
    End Sub

    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        ' This removes the page from its parent, so it comes before Dispose.
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub

End Class
