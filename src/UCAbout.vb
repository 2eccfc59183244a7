''' <summary>
''' The program's name and version.
''' </summary>
Public Class UCAbout
    Private Sub UCAbout_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        LBLAbout.Text = "نرم افزار باسکول" & Environment.NewLine & "نسخه " & My.Application.Info.Version.ToString
    End Sub
End Class
