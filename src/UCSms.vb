Public Class UCSms
    Inherits System.Windows.Forms.UserControl
End Class
