''' <summary>
''' The camera page: the camera's picture at the width and length of the camera settings.
''' </summary>
Public Class UCCamera
    Dim Device As New Camera.CameraDevice

    Private Sub UCCamera_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Data As Tbl_SoftwareSeting
        Dim Dc As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Data = Dc.Tbl_SoftwareSeting().FirstOrDefault()
        PBXCamera.Image = Device.TakePicture(Data.Picturewidth, Data.PictureLenght)
    End Sub

    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub

End Class
