''' <summary>
''' The indicator settings page: the one Tbl_PortSeting row that UCGaugeControl reads at its load.
''' </summary>
Public Class UCIndicator
    ''' <summary>
    ''' ID of the port settings row read at load; Save passes it back with CInt.
    ''' </summary>
    Private CurID As Long = 0
    Dim Output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
    ''' <summary>
    ''' One handler highlights all seven boxes through the late-bound sender.
    ''' </summary>
    Private Sub TXBIndicatorID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBIndicatorID.GotFocus, TXBIndicatorName.GotFocus, TXBComport.GotFocus, TXBStartCode.GotFocus, TXBNumberOfByte.GotFocus, TXBStartWeight.GotFocus, TXBNumberOfWeight.GotFocus
        sender.BackColor = Color.Yellow
    End Sub
    Private Sub TXBIndicatorID_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBIndicatorID.LostFocus, TXBIndicatorName.LostFocus, TXBComport.LostFocus, TXBStartCode.LostFocus, TXBNumberOfByte.LostFocus, TXBStartWeight.LostFocus, TXBNumberOfWeight.LostFocus
        sender.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Only the five numeric boxes are filtered; the name and port boxes take any text. Enter is
    ''' swallowed and turned into a Tab.
    ''' </summary>
    Private Sub TXBIndicatorID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBIndicatorID.KeyPress, TXBStartCode.KeyPress, TXBNumberOfByte.KeyPress, TXBStartWeight.KeyPress, TXBNumberOfWeight.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

    Private Sub UCIndicator_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Data As Tbl_PortSeting
        Dim Dc As New BasculedbEntities(PrjVariant.EntityConnectionString)
        ' Only the first row of Tbl_PortSeting is used; if there is none, reading its fields
        ' throws.
        Data = Dc.Tbl_PortSeting().FirstOrDefault()
        TXBIndicatorID.Text = Data.IDIndicator
        TXBIndicatorName.Text = Data.IndicatorName.Trim()
        TXBComport.Text = Data.Comport.Trim()
        ' The combo selection is matched by text, so it works only when the list holds an item
        ' equal to it, for example a stored baud rate of 9600 and an item "9600".
        CBXBaudRate.SelectedItem = CStr(Data.IndicatorBaudRate)
        ' Parity and stop bit are trimmed so that surrounding spaces in the stored text do not
        ' stop the match.
        CBXParity.SelectedItem = Data.IndicatorParity.Trim()
        CBXDatabit.SelectedItem = CStr(Data.IndicatorDatabit)
        CBXStopBit.SelectedItem = Data.IndicatorStopBit.Trim()
        TXBStartCode.Text = Data.StartCode
        TXBNumberOfByte.Text = Data.NumberOfByte
        TXBStartWeight.Text = Data.StartWeight
        TXBNumberOfWeight.Text = Data.NumberOfWeight
        CurID = Data.ID
    End Sub

    ' A blank box, a number outside Min..255 (UCGaugeControl keeps these in Bytes) or an unpicked list
    ' shows its error; focus lands on the last failing one.
    Private Function CheckNumber(ByVal Box As TextBox, ByVal Min As Integer, ByVal Message As String) As Boolean
        ' The blank test is needed because Val("") is 0, which would pass a Min of 0. Val("300")
        ' is 300, which is over 255 and fails.
        If Box.Text.Trim = "" Or Val(Box.Text) < Min Or Val(Box.Text) > 255 Then
            ErrorMessage.SetError(Box, Message)
            Box.Focus()
            Return False
        End If
        ErrorMessage.SetError(Box, "")
        Return True
    End Function

    ''' <summary>
    ''' Takes a Control so the combos can use it as well; a combo with nothing picked has empty
    ''' Text.
    ''' </summary>
    Private Function CheckText(ByVal Box As Control, ByVal Message As String) As Boolean
        If Box.Text.Trim = "" Then
            ErrorMessage.SetError(Box, Message)
            Box.Focus()
            Return False
        End If
        ErrorMessage.SetError(Box, "")
        Return True
    End Function

    Private Function Checkdata() As Boolean
        ' Each check is its own statement, so every one runs and every failing box shows its
        ' error.
        Checkdata = True
        If Not CheckNumber(TXBIndicatorID, 0, "ورود کد نمایشگر از 0 تا 255 مجاز است") Then Checkdata = False
        If Not CheckText(TXBIndicatorName, "ورود نام نمایشگر الزامی است") Then Checkdata = False
        If Not CheckText(TXBComport, "ورود نام پورت سریال الزامی است") Then Checkdata = False
        If Not CheckText(CBXBaudRate, "انتخاب سرعت پورت الزامی است") Then Checkdata = False
        If Not CheckText(CBXParity, "انتخاب توازن الزامی است") Then Checkdata = False
        If Not CheckText(CBXDatabit, "انتخاب تعداد بیت داده الزامی است") Then Checkdata = False
        If Not CheckText(CBXStopBit, "انتخاب بیت توقف الزامی است") Then Checkdata = False
        If Not CheckNumber(TXBStartCode, 0, "ورود کد شروع از 0 تا 255 مجاز است") Then Checkdata = False
        If Not CheckNumber(TXBNumberOfByte, 1, "ورود تعداد بایت از 1 تا 255 مجاز است") Then Checkdata = False
        If Not CheckNumber(TXBStartWeight, 1, "ورود محل شروع وزن از 1 تا 255 مجاز است") Then Checkdata = False
        If Not CheckNumber(TXBNumberOfWeight, 1, "ورود تعداد ارقام وزن از 1 تا 255 مجاز است") Then Checkdata = False
    End Function

    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        ' The context is created before validation, so it is made even when the save stops.
        Dim DC As New BasculedbEntities(PrjVariant.EntityConnectionString)
        If Not Checkdata() Then
            Exit Sub
        End If
        Try
            ' The combo texts are converted with CInt, for example "9600" to 9600. The port name
            ' comes after the stop bit, and this argument order must match the procedure, not the
            ' order on screen.
            DC.Update_Indicator_Tbl_PortSeting(CInt(CurID), CInt(TXBIndicatorID.Text), TXBIndicatorName.Text.Trim, CInt(CBXBaudRate.Text), CBXParity.Text, CInt(CBXDatabit.Text), CBXStopBit.Text, TXBComport.Text.Trim, CInt(TXBStartCode.Text), CInt(TXBNumberOfByte.Text), CInt(TXBStartWeight.Text), CInt(TXBNumberOfWeight.Text), Output)
            DC.SaveChanges()
            ErrorMessage.Clear()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
        Catch ex As Exception
            ' On failure the message shows the full exception text and nothing is cleared.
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
