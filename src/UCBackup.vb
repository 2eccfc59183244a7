Public Class UCBackup
    Inherits System.Windows.Forms.UserControl
End Class
