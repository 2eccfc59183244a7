' A plain data holder whose integer and string properties are all independently settable, with no
' logic, validation or defaults beyond the language's zero and Nothing values.
Partial Public Class Tbl_PortSeting
    Public Property ID As Integer
    Public Property IDIndicator As Integer
    Public Property IndicatorName As String
    Public Property IndicatorBaudRate As Integer
    Public Property IndicatorParity As String
    Public Property IndicatorDatabit As Integer
    Public Property IndicatorStopBit As String
    Public Property Comport As String
    Public Property GateControlPort As String
    Public Property StartCode As Integer
    Public Property NumberOfByte As Integer
    Public Property StartWeight As Integer
    Public Property NumberOfWeight As Integer

End Class
