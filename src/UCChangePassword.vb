Public Class UCChangePassword
    Inherits System.Windows.Forms.UserControl
End Class
