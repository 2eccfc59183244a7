Partial Public Class Tbl_Event

    Public Property ID As Integer

    Public Property EventDate As String

    ''' <summary>
    ''' EventTime is a nullable Date, unlike the text EventDate, so it may be Nothing.
    ''' </summary>
    Public Property EventTime As System.Nullable(Of Date)

    Public Property EventTitle As String

    Public Property IDUser As Integer

End Class
