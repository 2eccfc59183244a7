Partial Public Class sysdiagrams

    Public Property name As String

    Public Property principal_id As Integer

    Public Property diagram_id As Integer

    ''' <summary>
    ''' Nullable, so a row without a version reads as Nothing rather than zero.
    ''' </summary>
    Public Property version As System.Nullable(Of Integer)

    Public Property definition As Byte()

End Class
