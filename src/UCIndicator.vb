Public Class UCIndicator
    Inherits System.Windows.Forms.UserControl
End Class
