Public Class UCSmsSetting
    Inherits System.Windows.Forms.UserControl
End Class
