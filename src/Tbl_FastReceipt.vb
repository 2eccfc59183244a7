Partial Public Class Tbl_FastReceipt

    Public Property ID As Integer

    Public Property LPNumber As String

    Public Property UniqueCode As String

    ''' <summary>
    ''' The IDs are nullable: a fast receipt may leave any list unselected.
    ''' </summary>
    Public Property IDWare As System.Nullable(Of Integer)

    Public Property IDSeller As System.Nullable(Of Integer)

    Public Property IDBuyer As System.Nullable(Of Integer)

    Public Property IDDriver As System.Nullable(Of Integer)

    Public Property IDTruckType As System.Nullable(Of Integer)

    Public Property IDOrigin As System.Nullable(Of Integer)

    Public Property IDDestination As System.Nullable(Of Integer)

    ''' <summary>
    ''' FirstWeight is nullable, so a fast receipt can exist with no weight recorded. As a Long it
    ''' holds whole numbers only.
    ''' </summary>
    Public Property FirstWeight As System.Nullable(Of Long)

    ''' <summary>
    ''' FirstDate is text, not a Date, so ordering and comparison depend on the string format stored
    ''' in it; FirstTime is text as well.
    ''' </summary>
    Public Property FirstDate As String

    Public Property FirstTime As String

End Class
