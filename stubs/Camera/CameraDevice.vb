' Stands in for the weighbridge's camera, a device that isn't here: each picture asked of it is drawn
' here, at the size asked for, with the camera's name and the time it was taken on it.
Namespace Camera

    Public Class CameraDevice

        Public Property Name As String = "Camera 1"

        ''' <summary>Takes a picture of width by height pixels.</summary>
        Public Function TakePicture(width As Integer, height As Integer) As Bitmap
            Dim picture As New Bitmap(Math.Max(1, width), Math.Max(1, height))
            Using g = Graphics.FromImage(picture),
                  sky As New SolidBrush(Color.SteelBlue), road As New SolidBrush(Color.DimGray),
                  font As New Font(FontFamily.GenericSansSerif, Math.Max(6.0F, height / 12.0F), FontStyle.Bold, GraphicsUnit.Pixel)
                g.FillRectangle(sky, 0, 0, picture.Width, picture.Height)
                g.FillRectangle(road, 0, picture.Height * 2 \ 3, picture.Width, picture.Height)
                g.DrawString(Name & "  " & Now.ToString("yyyy-MM-dd HH:mm:ss"), font, Brushes.White, 4, 4)
            End Using
            Return picture
        End Function

    End Class

End Namespace
