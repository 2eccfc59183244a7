Partial Class UCReceiptOperation
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents CBXDestination As System.Windows.Forms.ComboBox
    Friend WithEvents BTXAddSeller As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXAddBuyer As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXAddDriver As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXAddTruckType As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXAddOrigin As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXAddDestination As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXAddWare As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MTXBDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TXBReceiptNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TXBWarePrice As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TXBWeightDrop As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TXBRemark As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TXBOriginNumber As System.Windows.Forms.TextBox
    Friend WithEvents RBTImport As System.Windows.Forms.RadioButton
    Friend WithEvents RBTExport As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TXBOriginWeight As System.Windows.Forms.TextBox
    Friend WithEvents TXBDiscount As System.Windows.Forms.TextBox
    Friend WithEvents TXBTax As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TXBFirstWeight As System.Windows.Forms.TextBox
    Friend WithEvents TXBSecondWeight As System.Windows.Forms.TextBox
    Friend WithEvents TXBNetWeight As System.Windows.Forms.TextBox
    Friend WithEvents TXBFirstDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TXBSecondDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TXBFirstTime As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TXBSecondTime As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents BSWare As System.Windows.Forms.BindingSource
    Friend WithEvents BSSeller As System.Windows.Forms.BindingSource
End Class
