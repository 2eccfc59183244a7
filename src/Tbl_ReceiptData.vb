' Holds one receipt record as plain properties: scalar values, references to single related
' objects, and two collections of related child objects. The constructor creates both collections
' empty. No property is computed from another, so totals, weights and prices keep whatever values
' callers store.
Partial Public Class Tbl_ReceiptData
    ''' <summary>
    ''' Both collections start as empty HashSet instances, so reading either one on a new object
    ''' gives an empty set rather than Nothing; a HashSet also ignores a second add of the same
    ''' object unless the element type overrides equality.
    ''' </summary>
    Public Sub New()
        Me.Tbl_ReceiptImage = New HashSet(Of Tbl_ReceiptImage)()
        Me.Tbl_WareEvaluationRecords = New HashSet(Of Tbl_WareEvaluationRecords)()
    End Sub

    Public Property ID As Long
    Public Property ReceiptNumber As String
    Public Property ReceiptDate As String
    Public Property LPNumber As String
    Public Property UniqeCode As String
    Public Property IDWare As Integer
    Public Property IDPersonSeller As Integer
    Public Property IDPersonBuyer As Integer
    Public Property IDPersonDriver As Integer
    Public Property IDTruckType As Integer
    Public Property IDOrigin As Integer
    Public Property IDDestination As Integer
    Public Property OriginReceiptDate As String
    Public Property OriginReceiptNumber As String
    ''' <summary>
    ''' This is the only weight that can be absent; every other weight and price field is a
    ''' non-nullable Long and reads as zero when never set.
    ''' </summary>
    Public Property OriginReceiptWeight As Nullable(Of Long)
    Public Property WarePrice As Long
    Public Property WeightDrop As Long
    Public Property WeightDropPercent As Integer
    Public Property Tax As Long
    Public Property TaxPercent As Integer
    Public Property Discount As Long
    Public Property DiscountPercent As Integer
    Public Property FirstWeight As Long
    Public Property FirstWeightDate As String
    Public Property FirstWeightTime As String
    Public Property FirstWeightTariff As Long
    Public Property FirstWeightEnterTypeName As String
    Public Property SecondWeight As Long
    Public Property SecondWeightDate As String
    Public Property SecondWeightTime As String
    Public Property SecondWeightTariff As Long
    Public Property SecondWeightEnterTypeName As String
    Public Property TotalTariff As Long
    Public Property NetWeight As Long
    Public Property FinalWeight As Long
    Public Property NetPrice As Long
    Public Property FinalPrice As Long
    Public Property OperateTypeCode As Boolean
    Public Property OperateTypeName As String
    Public Property ReceiptRemark As String
    Public Property ReceiptStatusCode As Integer
    Public Property ReceiptStatusName As String
    Public Property IDUser As Integer
    Public Property UserName As String
    Public Property WareEvaluated As Boolean

    ''' <summary>
    ''' The repeated properties of one type here and below are separate references, and nothing in
    ''' this class links any of them to a particular ID property.
    ''' </summary>
    Public Overridable Property Tbl_OriginDestination As Tbl_OriginDestination
    Public Overridable Property Tbl_OriginDestination1 As Tbl_OriginDestination
    Public Overridable Property Tbl_Person As Tbl_Person
    Public Overridable Property Tbl_Person1 As Tbl_Person
    Public Overridable Property Tbl_Person2 As Tbl_Person
    Public Overridable Property Tbl_TruckType As Tbl_TruckType
    Public Overridable Property Tbl_User As Tbl_User
    Public Overridable Property Tbl_Ware As Tbl_Ware
    ''' <summary>
    ''' The type is ICollection, so any collection may be assigned; the constructor's HashSet is
    ''' only the starting value.
    ''' </summary>
    Public Overridable Property Tbl_ReceiptImage As ICollection(Of Tbl_ReceiptImage)
    Public Overridable Property Tbl_WareEvaluationRecords As ICollection(Of Tbl_WareEvaluationRecords)

End Class
