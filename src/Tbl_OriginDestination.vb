Partial Public Class Tbl_OriginDestination

    Public Property ID As Integer

    ''' <summary>
    ''' Unlike Tbl_Person, this class has no type code beside the name.
    ''' </summary>
    Public Property OriginDestinationName As String

End Class
