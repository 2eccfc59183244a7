Public Class UCWareEvaluationGroup
    Inherits System.Windows.Forms.UserControl
End Class
