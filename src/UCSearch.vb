Public Class UCSearch
    Inherits System.Windows.Forms.UserControl
End Class
