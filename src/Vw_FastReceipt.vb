Partial Public Class Vw_FastReceipt

    Public Property ID As Integer

    Public Property LPNumber As String

    Public Property UniqueCode As String

    Public Property IDWare As System.Nullable(Of Integer)

    Public Property WareName As String

    Public Property IDSeller As System.Nullable(Of Integer)

    Public Property SellerName As String

    Public Property IDBuyer As System.Nullable(Of Integer)

    Public Property BuyerName As String

    Public Property IDDriver As System.Nullable(Of Integer)

    Public Property DriverName As String

    Public Property IDTruckType As System.Nullable(Of Integer)

    Public Property TruckName As String

    Public Property IDOrigin As System.Nullable(Of Integer)

    Public Property OriginName As String

    Public Property IDDestination As System.Nullable(Of Integer)

    Public Property DestinationName As String

    Public Property FirstWeight As System.Nullable(Of Long)

    Public Property FirstDate As String

    Public Property FirstTime As String

End Class
