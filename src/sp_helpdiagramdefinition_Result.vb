Partial Public Class sp_helpdiagramdefinition_Result

    Public Property version As System.Nullable(Of Integer)

    Public Property definition As Byte()

End Class
