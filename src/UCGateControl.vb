Public Class UCGateControl
    Inherits System.Windows.Forms.UserControl
End Class
