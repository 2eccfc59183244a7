Partial Class UCReceiptOperation
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXDelete As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TXBLpnumber2Right As System.Windows.Forms.TextBox
    Friend WithEvents TXBLpNumber3 As System.Windows.Forms.TextBox
    Friend WithEvents CBXLpLetter As System.Windows.Forms.ComboBox
    Friend WithEvents TXBLpNumber2left As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBUniqeCode As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TXBIDWare As System.Windows.Forms.TextBox
    Friend WithEvents TXBIDSeller As System.Windows.Forms.TextBox
    Friend WithEvents TXBIDBuyer As System.Windows.Forms.TextBox
    Friend WithEvents TXBIDDriver As System.Windows.Forms.TextBox
    Friend WithEvents TXBIDTruckType As System.Windows.Forms.TextBox
    Friend WithEvents TXBIDOrigin As System.Windows.Forms.TextBox
    Friend WithEvents TXBIDDestination As System.Windows.Forms.TextBox
    Friend WithEvents CBXWare As System.Windows.Forms.ComboBox
    Friend WithEvents CBXSeller As System.Windows.Forms.ComboBox
    Friend WithEvents CBXBuyer As System.Windows.Forms.ComboBox
    Friend WithEvents CBXDriver As System.Windows.Forms.ComboBox
    Friend WithEvents CBXTruckType As System.Windows.Forms.ComboBox
    Friend WithEvents CBXOrigin As System.Windows.Forms.ComboBox
End Class
