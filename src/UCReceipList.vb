''' <summary>
''' Layout, grid columns and buttons are all built in InitializeComponent.
''' </summary>
Public Class UCReceipList

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs)

    End Sub
End Class
