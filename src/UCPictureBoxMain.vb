''' <summary>
''' The home page: the background picture of the software settings, when one is stored.
''' </summary>
Public Class UCPictureBoxMain
    Private Sub UCPictureBoxMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim db As New BasculedbEntities(PrjVariant.EntityConnectionString)
        Dim Picture As Byte() = db.Tbl_SoftwareSeting.FirstOrDefault.BackgroundPic
        If Picture IsNot Nothing AndAlso Picture.Length > 0 Then PBXMain.Image = Image.FromStream(New IO.MemoryStream(Picture))
    End Sub
End Class
