Public Class UCCamera
    Inherits System.Windows.Forms.UserControl
End Class
