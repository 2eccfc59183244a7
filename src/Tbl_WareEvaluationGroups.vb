' Pairs a group name with an optional Long price; it has no related collections.
Partial Public Class Tbl_WareEvaluationGroups

    Public Property ID As Long

    Public Property WareEvaluationGroup As String

    Public Property WareEvaluationPrice As System.Nullable(Of Long)

End Class
