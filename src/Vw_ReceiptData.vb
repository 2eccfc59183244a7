''' <summary>
''' Holds one receipt as a flat set of auto-implemented properties with no logic, so every value is
''' stored exactly as assigned and nothing is checked or recalculated. Integer identifiers sit
''' beside matching display strings such as SellerName, and dates and times are kept as strings.
''' Weights, prices, tax, discount and tariffs use Long, while percentages use Integer.
''' </summary>
Public Class Vw_ReceiptData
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
    Public Property IDDestination As Integer
    Public Property IDOrigin As Integer
    Public Property OriginReceiptDate As String
    Public Property OriginReceiptNumber As String
    ''' <summary>
    ''' This is the only nullable numeric property, so it can hold Nothing, while the other Long
    ''' fields default to zero.
    ''' </summary>
    Public Property OriginReceiptWeight As Long?
    Public Property WeightDrop As Long
    Public Property WarePrice As Long
    Public Property WeightDropPercent As Integer
    Public Property Tax As Long
    Public Property TaxPercent As Integer
    Public Property Discount As Long
    Public Property DiscountPercent As Integer
    Public Property FirstWeight As Long
    Public Property FirstWeightDate As String
    Public Property FirstWeightTime As String
    Public Property FirstWeightTariff As Long
    Public Property SecondWeight As Long
    Public Property SecondWeightDate As String
    Public Property SecondWeightTime As String
    Public Property SecondWeightTariff As Long
    ''' <summary>
    ''' NetWeight, FinalWeight, FinalPrice and NetPrice are not derived here from the weights or
    ''' percentages, so callers must keep them consistent.
    ''' </summary>
    Public Property NetWeight As Long
    Public Property FinalWeight As Long
    Public Property FinalPrice As Long
    Public Property NetPrice As Long
    ''' <summary>
    ''' Being Boolean, this code can distinguish only two operation kinds, and its label lives in
    ''' OperateTypeName.
    ''' </summary>
    Public Property OperateTypeCode As Boolean
    Public Property OperateTypeName As String
    Public Property ReceiptRemark As String
    Public Property ReceiptStatusCode As Integer
    Public Property ReceiptStatusName As String
    Public Property IDUser As Integer
    Public Property UserName As String
    Public Property SellerName As String
    Public Property BuyerName As String
    Public Property DriverName As String
    Public Property TruckName As String
    Public Property OriginName As String
    Public Property DestinationName As String
    Public Property WareName As String
    Public Property WareUnit As String
    Public Property WareRemark As String
    Public Property FirstWeightEnterTypeName As String
    Public Property SecondWeightEnterTypeName As String
    ''' <summary>
    ''' This total is stored independently of FirstWeightTariff and SecondWeightTariff.
    ''' </summary>
    Public Property TotalTariff As Long
    Public Property WareEvaluated As Boolean
End Class
